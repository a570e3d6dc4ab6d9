' Searches product models for a picker/editing form and binds the result to ModeloBindingSource.
' It can also select a model, change a model's active status and delete a model. Most filters
' first turn the status combo into the flag pair wl_ativo1/wl_ativo2 through variaveis_status and
' clear tbmodelo. They then fetch either from WebServiceLocal, when wc_tipoacesso is "D", or from
' the SOAP client returned by criar_obj_web(0). tbmodelo is the shared table behind the grid: the
' double-click handler and selecionar_modelo read it by the row index that wn_linhadev returns. A
' double-click either returns the chosen model through stModelo and stPedido, or opens frmProduto
' and afterwards reloads the edited model.
Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Finds the model that owns a product code typed in TextEdit3. optCodigo sets how the code is
    ''' read: 1 is a barcode, 2 is the own code and 3 is EAN. Returns True only when at least one
    ''' model row was bound.
    ''' </summary>
    Function filtrar_codigo() As Boolean
        ' The flags are refreshed first because the second dsProduto_modelo_codigo call below
        ' passes wl_ativo1/wl_ativo2.
        variaveis_status()
        Dim c_codigo As String
        c_codigo = Trim(TextEdit3.Text)

        ' Blank input returns False with no message, and the grid keeps whatever it showed.
        If c_codigo = "" Then
            filtrar_codigo = False
            Exit Function
        End If

        Dim wn_tipo As Integer = 0

        If optCodigo.EditValue = 1 Then
            ' Val keeps only the leading numeric part ("123abc" gives 123). The normalised value
            ' from strzeron(…, 13) is written back into the box, so the user sees what was
            ' actually searched.
            c_codigo = Rotinas.strzeron(Val(c_codigo), 13)
            TextEdit3.Text = c_codigo
        ElseIf optCodigo.EditValue = 2 Then
            ' In own-code mode the code is cut only in these cases: when wn_sistema_anterior is 5,
            ' a 14-character code keeps its first 13 characters; for 7 and 15, a 13-character code
            ' keeps its first 12. Any other length or system value passes unchanged, and EAN mode
            ' uses the text as typed.
            Select Case wn_sistema_anterior
                Case 5
                    If Len(c_codigo) = 14 Then
                        c_codigo = Mid(c_codigo, 1, 13)
                    End If
                Case 7
                    If Len(c_codigo) = 13 Then
                        c_codigo = Mid(c_codigo, 1, 12)
                    End If
                Case 15
                    If Len(c_codigo) = 13 Then
                        c_codigo = Mid(c_codigo, 1, 12)
                    End If
            End Select
        End If

        ' Describes a query as six DataTables for select_tabelas_padrao_unica: select
        ' modelo.codigo from produto, joined to modelo_cor and then to modelo. The second join
        ' names modelo_cor, so it must be added after the first.
        Dim wtabelas As New DataTable("tabelas")
        Dim wcampos As New DataTable("campos")
        Dim wjoin As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim worder As New DataTable("order")
        Dim wgroup As New DataTable("group")
        Rotinas.tabelas_SELECT_criar(wtabelas, wcampos, wjoin, wwhere, worder, wgroup)
        Rotinas.tabelas_SELECT_inserirtabela(wtabelas, "produto", "produto", wn_tipo)
        Rotinas.tabelas_SELECT_inserircampos(wcampos, "produto", "modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(wjoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(wjoin, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        ' Exactly one equality condition is added, on the column matching optCodigo. Values other
        ' than 1 to 3 add no condition.
        Select Case optCodigo.EditValue
            Case 1
                Rotinas.tabelas_SELECT_inserirwhere(wwhere, "produto", "produto.codbarras", "String", 0, Today, c_codigo, 0, False, "=")
            Case 2
                Rotinas.tabelas_SELECT_inserirwhere(wwhere, "produto", "produto.codproprio", "String", 0, Today, c_codigo, 0, False, "=")
            Case 3
                Rotinas.tabelas_SELECT_inserirwhere(wwhere, "produto", "produto.codEAN", "String", 0, Today, c_codigo, 0, False, "=")
        End Select


        ' Clearing the bound tables empties the grid at once, so a failed lookup below leaves it
        ' empty rather than showing stale rows.
        tbmodelo.Rows.Clear()
        tbproduto_modelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' tbmodelo is first loaded with model code 0 and both flags True, so it holds a
                ' table even when the lookup finds nothing. It is refetched with the current
                ' status flags only when the lookup returned rows, and only the first row's codigo
                ' is used. Zero lookup rows clear tbmodelo so "not registered" is reported below.
                tbproduto_modelo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
                tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(wn_wregcliente, 0, True, True)
                If Rotinas.tb_Vazia(tbproduto_modelo) = False Then
                    If tbproduto_modelo.Rows.Count = 0 Then
                        tbmodelo.Rows.Clear()
                    Else
                        tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(wn_wregcliente, tbproduto_modelo.Rows(0).Item("codigo"), wl_ativo1, wl_ativo2)
                    End If
                End If
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client used for the calls is the one returned by criar_obj_web(0).
                c_serv = criar_obj_web(0)

                tbproduto_modelo = c_serv.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
                tbmodelo = c_serv.dsProduto_modelo_codigo(wn_wregcliente, 0, True, True)
                If Rotinas.tb_Vazia(tbproduto_modelo) = False Then
                    If tbproduto_modelo.Rows.Count = 0 Then
                        tbmodelo.Rows.Clear()
                    Else
                        tbmodelo = c_serv.dsProduto_modelo_codigo(wn_wregcliente, tbproduto_modelo.Rows(0).Item("codigo"), wl_ativo1, wl_ativo2)
                    End If
                End If
            End If
            ' The wait indicator is closed before any message box is shown; the Catch closes it
            ' too, because an exception skips this line.
            Rotinas.fechar_aguardando()

            ' An empty or missing table (tb_Vazia) is treated as a server load failure, which is a
            ' separate case from a valid table with zero rows, checked next.
            If Rotinas.tb_Vazia(tbproduto_modelo) Or Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbmodelo.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Código não cadastrado.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Searches models by part of the description in TextEdit1, applying the status flags. Blank
    ''' text returns False silently, and zero matches show a "not found" message.
    ''' </summary>
    Function filtrar_descricao() As Boolean
        variaveis_status()
        Dim c_modelo As String
        c_modelo = Trim(TextEdit1.Text)

        If c_modelo = "" Then
            filtrar_descricao = False
            Exit Function
        End If

        ' Clears the currently bound table, so the grid is empty while the search runs and stays
        ' empty if the call throws.
        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_partedescricao(wn_wregcliente, c_modelo, wl_ativo1, wl_ativo2)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tbmodelo = c_serv.dsProduto_modelo_partedescricao(wn_wregcliente, c_modelo, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbmodelo.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Referência/Modelo não encontrado.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Lists the models of the brand chosen in LookUpEdit1. Unlike the code and description
    ''' searches, zero rows give no message and simply bind an empty grid.
    ''' </summary>
    Function filtrar_marca() As Boolean
        variaveis_status()
        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codmarca(wn_wregcliente, LookUpEdit1.EditValue, wl_ativo1, wl_ativo2)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tbmodelo = c_serv.dsProduto_modelo_codmarca(wn_wregcliente, LookUpEdit1.EditValue, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Lists every model, limited only by the status combo through wl_ativo1/wl_ativo2.
    ''' </summary>
    Function filtrar_todos() As Boolean
        variaveis_status()
        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo(wn_wregcliente, wl_ativo1, wl_ativo2)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tbmodelo = c_serv.dsProduto_modelo(wn_wregcliente, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reloads a single model by its model code, honouring the status combo. The double-click
    ''' handler calls it with stProduto.cod_modelo after a confirmed edit.
    ''' </summary>
    Function filtrar_codigo_produto(wn_codigo As Integer) As Boolean
        variaveis_status()
        tbmodelo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(wn_wregcliente, wn_codigo, wl_ativo1, wl_ativo2)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tbmodelo = c_serv.dsProduto_modelo_codigo(wn_wregcliente, wn_codigo, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads one model by the code typed with option 4. It does not call variaveis_status and
    ''' always passes True, False, so the status combo has no effect here.
    ''' </summary>
    Function filtrar_codigo_modelo(wn_codigo As Integer) As Boolean
        tbmodelo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(wn_wregcliente, wn_codigo, True, False)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tbmodelo = c_serv.dsProduto_modelo_codigo(wn_wregcliente, wn_codigo, True, False)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        filtrar_marca()
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_todos()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        filtrar_fornecedor()
    End Sub
    ''' <summary>
    ''' Option 4 treats the text as a model code. It must be numeric and not above Integer.MaxValue
    ''' before CInt, so "3000000000" is rejected with a message instead of overflowing. Every other
    ''' option goes through filtrar_codigo.
    ''' </summary>
    Private Sub SimpleButton2_Click_1(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TextEdit3.Text = Trim(TextEdit3.Text)
        If TextEdit3.Text = "" Then Exit Sub

        If optCodigo.EditValue = 4 Then
            If Not Rotinas.my_isnumeric(TextEdit3.Text) OrElse Val(TextEdit3.Text) > Integer.MaxValue Then
                mensagem("Atenção!", "Informe o Código do Modelo apenas com números")
                Exit Sub
            End If

            Dim wn_cod As Integer
            wn_cod = CInt(TextEdit3.Text)

            filtrar_codigo_modelo(wn_cod)
        Else
            filtrar_codigo()
        End If
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        filtrar_descricao()
    End Sub
    Private Sub TextEdit3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit3.KeyPress
        ' For systems other than 8, 9 and 13, so_numeros_dev decides whether the key is swallowed.
        ' Those three systems accept any character in the code box.
        If wn_sistema_anterior <> 8 And wn_sistema_anterior <> 9 And wn_sistema_anterior <> 13 Then e.Handled = so_numeros_dev(e, TextEdit3)
        ' Enter repeats the search-button logic, including the numeric and range check for option
        ' 4.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit3.Text = Trim(TextEdit3.Text)
            If TextEdit3.Text = "" Then Exit Sub

            If optCodigo.EditValue = 4 Then
                If Not Rotinas.my_isnumeric(TextEdit3.Text) OrElse Val(TextEdit3.Text) > Integer.MaxValue Then
                    mensagem("Atenção!", "Informe o Código do Modelo apenas com números")
                    Exit Sub
                End If

                Dim wn_cod As Integer
                wn_cod = CInt(TextEdit3.Text)

                filtrar_codigo_modelo(wn_cod)
            Else
                filtrar_codigo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter in the description box starts the description search.
    ''' </summary>
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            filtrar_descricao()
        End If
    End Sub
    ''' <summary>
    ''' In selection mode a valid row is copied into stModelo, and the form is disposed only if
    ''' selecionar_modelo succeeds. Otherwise the row is opened in frmProduto for editing.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        variaveis_status()
        If stModelo.botao_selecionar Then
            If selecionar_modelo() Then Me.Dispose()
        Else
            If linha_valida(GridView1) = False Then Exit Sub
            ' Inactive models are blocked from editing. The row is read from tbmodelo at the index
            ' that wn_linhadev returns for the grid.
            If tbmodelo.Rows(Rotinas.wn_linhadev(GridView1)).Item("ativo") = False Then
                Rotinas.mensagem("Atenção!", "Produto inativo não pode ser editado.")
                Exit Sub
            End If
            ' confirma is reset before the dialog so a True left from an earlier edit cannot
            ' trigger a reload. The grid is reloaded with just the edited model only when the
            ' dialog set confirma.
            stProduto.confirma = False
            stProduto.cod_modelo = tbmodelo.Rows(Rotinas.wn_linhadev(GridView1)).Item("codigo")
            frmProduto.ShowDialog()
            If stProduto.confirma Then
                filtrar_codigo_produto(stProduto.cod_modelo)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the focused row into stModelo. The brand, gender and category descriptions are
    ''' resolved from the dsTabelas lookup tables by their codes, and the same model and brand are
    ''' recorded on stPedido as last used. Returns False and changes nothing when no valid row is
    ''' focused.
    ''' </summary>
    Function selecionar_modelo() As Boolean
        If linha_valida(GridView1) = False Then Return False

        With tbmodelo.Rows(Rotinas.wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = Rotinas.find_dataset(dsTabelas.Tables.Item("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = Rotinas.find_dataset(dsTabelas.Tables.Item("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = Rotinas.find_dataset(dsTabelas.Tables.Item("categoria"), "codigo", "descricao", .Item("cod_categoria"))
            stModelo.cod_marca = .Item("cod_marca")
            stModelo.ativomp = .Item("ativomp")
            ' confirma tells the caller a model was actually chosen.
            stModelo.confirma = True

            stPedido.ultimomodelousado = stModelo.cod_modelo
            stPedido.ultimomarcausado = stModelo.cod_marca
            stPedido.ultimodescrmodelousado = stModelo.descr_modelo
            stPedido.ultimodescrgenerousado = stModelo.descr_genero
        End With
        Return True
    End Function
    ''' <summary>
    ''' Maps cmbStatus to the flag pair passed to the server: index 0 gives True/True, 1 gives
    ''' False/False, 2 gives True/False. Any other index, such as -1, leaves both flags as they
    ''' were. The result is always True.
    ''' </summary>
    Function variaveis_status() As Boolean
        Select Case cmbStatus.SelectedIndex
            Case 0
                wl_ativo1 = True
                wl_ativo2 = True
            Case 1
                wl_ativo1 = False
                wl_ativo2 = False
            Case 2
                wl_ativo1 = True
                wl_ativo2 = False
        End Select

        Return True
    End Function
    ''' <summary>
    ''' Asks the server to set a model's active status, sending the lojas table with it. An
    ''' exception during the call is reported as a connection failure. A reply whose vf is False
    ''' shows the server's mensagem. True means the server reported success.
    ''' </summary>
    Function ativa_inativa_modelo(wn_codigo As Integer, wl_status As Boolean) As Boolean
        Dim wl_vf = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = WebServiceLocal.frmModelos_ativa_inativa_modelo(wn_wregcliente, wn_codigo, wl_status, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wl_vf = False
            Finally
                ' Finally closes the wait indicator whether or not the call threw.
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tb = c_serv.frmModelos_ativa_inativa_modelo(wn_wregcliente, wn_codigo, wl_status, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wl_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wl_vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The reply's first row carries the vf result flag and the mensagem text.
        If tb.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Deletion steps run in this order: the model-usage check, then loading the model's products
    ''' and modelo_cor rows, then the product-usage check, then user confirmation, then the delete
    ''' call. Any failure before the prompt returns False without asking the user.
    ''' </summary>
    Function excluir_modelo(wn_codigo As Integer, wc_descricao As String) As Boolean
        If RotinasDados.modelo_utilizado(wn_codigo) Then Return False

        Dim tbproduto As New DataTable("produto")
        ' This local hides the form member of the same name, so deleting does not disturb the
        ' table filtrar_codigo uses.
        Dim tbproduto_modelo As New DataTable("produto")
        '**********************************************************************************
        Dim wtabelas As New DataTable("tabelas")
        Dim wcampos As New DataTable("campos")
        Dim wjoin As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim worder As New DataTable("order")
        Dim wgroup As New DataTable("group")
        Rotinas.tabelas_SELECT_criar(wtabelas, wcampos, wjoin, wwhere, worder, wgroup)
        Rotinas.tabelas_SELECT_inserirtabela(wtabelas, "produto", "produto", 0)
        Rotinas.tabelas_SELECT_inserircampos(wcampos, "produto", "produto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(wjoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' Selects produto.codigo for every product whose modelo_cor row belongs to wn_codigo,
        ' filtering on an Int condition. The empty string fills the unused text-value argument.
        Rotinas.tabelas_SELECT_inserirwhere(wwhere, "produto", "modelo_cor.cod_modelo", "Int", wn_codigo, Today, "", 0, False, "=")
        '***********************************************************************************
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbproduto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
                ' Also loads the modelo_cor rows whose cod_modelo is wn_codigo. Both tables are
                ' later sent with the delete request.
                tbproduto_modelo = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "modelo_cor.codigo", "", "", "modelo_cor.cod_modelo", wn_codigo)
            Else
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)
                tbproduto = c_serv.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, worder, wgroup)
                tbproduto_modelo = c_serv.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "modelo_cor.codigo", "", "", "modelo_cor.cod_modelo", wn_codigo)
            End If

            fechar_aguardando()
            ' Either table missing or empty stops the deletion before any product check or prompt.
            If tb_Vazia(tbproduto) Or tb_Vazia(tbproduto_modelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        ' If any listed product is in use, the deletion stops here. That check runs before the
        ' user is asked to confirm.
        If RotinasDados.produto_utilizado_lista(tbproduto) Then
            Return False
        End If

        If Not confirma("Excluir", "Confirma a exclusão do modelo " + wc_descricao + " ?") Then Return False

        Dim wl_vf = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                ' Sends the model code, its products, its modelo_cor rows and the lojas table in
                ' one request. The reply is read the same way as in ativa_inativa_modelo.
                tb = WebServiceLocal.frmModelos_excluir_modelo(wn_wregcliente, wn_codigo, tbproduto, tbproduto_modelo, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wl_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim c_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_serv = criar_obj_web(0)

                tb = c_serv.frmModelos_excluir_modelo(wn_wregcliente, wn_codigo, tbproduto, tbproduto_modelo, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wl_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wl_vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' vf False means the server refused the deletion, and its mensagem is shown as an error.
        If tb.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function
End Class
