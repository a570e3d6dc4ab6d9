''' <summary>
''' Lets the user search product models by brand, supplier, product code, description fragment or
''' with no filter, shows the matches in GridView1, and passes the chosen ones to
''' frmSelecionaModeloCorMultipla. On load, carregar_basicos fetches the lookup tables into
''' dsTabelas and binds the combos, and the grid then starts empty. Each filter first reads
''' cmbStatus through variaveis_status into wl_ativo1 and wl_ativo2. It then fetches a new tbmodelo,
''' through WebServiceLocal when wc_tipoacesso is "D" or through the SOAP client otherwise, and
''' rebinds ModeloBindingSource. Selecting a model copies its tbmodelo row into
''' VariaveisPublicas.stModelo and stPedido before the color dialog opens.
''' </summary>
Public Class frmModelosSelecao

    ''' <summary>
    ''' Variável que identifica filtro de produtos ativos ou inativos
    ''' TRUE = ativo
    ''' FALSE = Inativo
    ''' </summary>
    ''' <remarks></remarks>
    Dim wl_ativo1, wl_ativo2 As Boolean
    ''' <summary>
    ''' Lookup tables from the server (marca, categoria, subcategoria, genero, colecao, grupo, cor,
    ''' fornecedor, lojas). They are kept after load because selecionar_modelo resolves brand,
    ''' gender and category descriptions from them.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Rows shown in the grid. Each filter replaces this reference with the table returned by the
    ''' server. selecionar_modelo indexes it by data-source row, so it must be the table bound to
    ''' ModeloBindingSource.
    ''' </summary>
    Dim tbmodelo As New DataTable
    ''' <summary>
    ''' Result of the code lookup in filtrar_codigo: the modelo.codigo of the product whose chosen
    ''' code matches, read from its first row.
    ''' </summary>
    Dim tbproduto_modelo As New DataTable
    Dim wn_totalgeralrelatoriofaltas As Integer
    Dim tbTotalGrade As New DataTable
    ''' <summary>
    ''' Two fixed rows (1 NORMAL, 2 SUBSTITUIÇÃO TRIBUTÁRIA), built in carregar_basicos and bound to
    ''' RegimeentradaBindingSource.
    ''' </summary>
    Dim tbRegime As New DataTable

    Private Sub frmModelosSelecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The saved grid layout is applied before any data is bound, keyed by the form name.
        ' cmdSalvarLayout and cmdExcluirLayout store or remove it under the same key.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' The form fills the primary screen minus a 100-pixel margin on each side. On a 1920x1080
        ' screen it sits at (100,100) with size 1720x880.
        Dim wn_margem As Int32 = 100
        Dim wr_tela As Rectangle = Screen.PrimaryScreen.Bounds

        Me.Location = New Point(wn_margem, wn_margem)
        Me.Size = New Size(wr_tela.Width - (2 * wn_margem), wr_tela.Height - (2 * wn_margem))

        ' Without the lookup tables neither the combos nor selecionar_modelo can work, so the form
        ' disposes itself; carregar_basicos has already shown the error.
        If carregar_basicos() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Option 1 searches by barcode, and only under this option does filtrar_codigo pass the
        ' typed code through Rotinas.strzeron.
        optCodigo.EditValue = 1

        Dim wl_ret As Boolean = True

        ' Starts with an empty grid; no model is fetched until the user picks a filter.
        wl_ret = carregar_filtro_inicial()

        If wl_ret = False Then
            Me.Dispose()
        End If

    End Sub

    Public Function carregar_basicos() As Boolean
        Try
            Rotinas.exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal directly; any other mode goes through the SOAP
            ' client returned by Rotinas.criar_obj_web(0). The same switch is repeated in every
            ' filter below.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(VariaveisPublicas.wn_wregcliente, 1)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                dsTabelas = objservidor.frmModelos_CarregaBasico(VariaveisPublicas.wn_wregcliente, 1)
            End If
            ' The wait indicator is closed here and again in the Catch, so a failed call does not
            ' leave it open.
            Rotinas.fechar_aguardando()

            ' A returned DataSet with no tables is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            CorBindingSource.DataSource = dsTabelas.Tables("cor")
            FornecedorBindingSource.DataSource = dsTabelas.Tables("fornecedor")
            lojaBindingSource.DataSource = dsTabelas.Tables("lojas")

            ' Preselects the first brand and the first supplier. An empty or missing marca or
            ' fornecedor table makes Rows(0) throw, and the Catch turns that into an error message
            ' and a False result.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0)("codigo")
            cmbFornecedor.EditValue = dsTabelas.Tables("fornecedor").Rows(0)("codigo")
            ' The status items are cleared first so that a reload does not duplicate them. Their
            ' order matters because variaveis_status reads SelectedIndex 0, 1 and 2.
            cmbStatus.Properties.Items.Clear()
            cmbStatus.Properties.Items.Add("ATIVOS")
            cmbStatus.Properties.Items.Add("INATIVOS")
            cmbStatus.Properties.Items.Add("AMBOS")
            cmbStatus.SelectedItem = "ATIVOS"

            ' Existing columns are dropped so that the Add calls below do not fail with a
            ' duplicate column name when this runs again.
            If tbRegime.Columns.Count <> 0 Then
                tbRegime.Columns.Clear()
            End If

            tbRegime.Columns.Add("codigo", GetType(Int32))
            tbRegime.Columns.Add("descricao", GetType(String))

            tbRegime.Rows.Add()
            tbRegime.Rows(0)("codigo") = 1
            tbRegime.Rows(0)("descricao") = "NORMAL"

            tbRegime.Rows.Add()
            tbRegime.Rows(1)("codigo") = 2
            tbRegime.Rows(1)("descricao") = "SUBSTITUIÇÃO TRIBUTÁRIA"

            RegimeentradaBindingSource.DataSource = tbRegime

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carregar_filtro_inicial() As Boolean

        ' Clearing the rows of the bound table empties the grid at once, since the binding source
        ' keeps pointing at this same object.
        tbmodelo.Rows.Clear()
        ModeloBindingSource.DataSource = tbmodelo

        Return True
    End Function

    ''' <summary>
    ''' Loads the models of the supplier in cmbFornecedor by passing its EditValue and the two
    ''' status flags to dsProduto_modelo_fornecedor.
    ''' </summary>
    Public Function filtrar_fornecedor() As Boolean

        variaveis_status()

        ' Emptied before the call. If the request throws or returns an unusable table, the grid
        ' shows nothing rather than the previous result, because the binding still points at this
        ' cleared table.
        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_fornecedor(VariaveisPublicas.wn_wregcliente, cmbFornecedor.EditValue, wl_ativo1, wl_ativo2)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbmodelo = objservidor.dsProduto_modelo_fornecedor(VariaveisPublicas.wn_wregcliente, cmbFornecedor.EditValue, wl_ativo1, wl_ativo2)
            End If

            Rotinas.fechar_aguardando()

            ' Unlike filtrar_codigo and filtrar_descricao, no separate row-count message follows
            ' this check.
            If Rotinas.tb_Vazia(tbmodelo) = True Then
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
    ''' Finds the model of the product whose barcode, own code or EAN (optCodigo 1, 2 or 3) equals
    ''' TextEdit3. A query description is sent to select_tabelas_padrao_unica to get modelo.codigo,
    ''' and that model is then fetched with the status flags.
    ''' </summary>
    Public Function filtrar_codigo() As Boolean

        variaveis_status()

        Dim wc_tabela, wc_campos, wc_join, wc_where, wc_order, wc_group As DataTable
        Dim wc_codigo As String


        wc_codigo = Trim(TextEdit3.Text)

        ' Empty input returns False silently and leaves the grid as it was.
        If wc_codigo = "" Then
            Return False
        End If


        If optCodigo.EditValue = 1 Then

            ' The numeric value of the text goes through Rotinas.strzeron with width 13 and is
            ' written back to the box. Because Val reads only leading digits, text such as "12A"
            ' is searched as 12.
            wc_codigo = Rotinas.strzeron(Val(wc_codigo), 13)
            TextEdit3.Text = wc_codigo
        Else
            ' For own code and EAN, the last character may be cut depending on
            ' wn_sistema_anterior. System 5 turns a 14-character code into its first 13
            ' ("12345678901234" becomes "1234567890123"); systems 7 and 15 turn 13 characters into
            ' 12. Other lengths and systems pass unchanged.
            Select Case VariaveisPublicas.wn_sistema_anterior
                Case 5
                    If Len(wc_codigo) = 14 Then
                        wc_codigo = Mid(wc_codigo, 1, 13)
                    End If
                Case 7
                    If Len(wc_codigo) = 13 Then
                        wc_codigo = Mid(wc_codigo, 1, 12)
                    End If
                Case 15
                    If Len(wc_codigo) = 13 Then
                        wc_codigo = Mid(wc_codigo, 1, 12)
                    End If
            End Select
        End If

        wc_tabela = New DataTable("tabelas")
        wc_campos = New DataTable("campos")
        wc_join = New DataTable("join")
        wc_where = New DataTable("where")
        wc_order = New DataTable("order")
        wc_group = New DataTable("group")
        ' These tables describe, as data, the query the server builds: source table produto,
        ' selected field modelo.codigo, two joins and one equality condition, with order and group
        ' left empty.
        Rotinas.tabelas_SELECT_criar(wc_tabela, wc_campos, wc_join, wc_where, wc_order, wc_group)

        Rotinas.tabelas_SELECT_inserirtabela(wc_tabela, "produto", "produto", 0)

        Rotinas.tabelas_SELECT_inserircampos(wc_campos, "produto", "modelo.codigo")


        '###############################################################################################
        Rotinas.tabelas_SELECT_inserirjoin(wc_join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' Together with the previous join, walks produto to modelo_cor to modelo, so the selected
        ' modelo.codigo belongs to the matched product.
        Rotinas.tabelas_SELECT_inserirjoin(wc_join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        ' The column compared with "=" against the normalized wc_codigo depends on the option: 1
        ' is barcode, 2 is own code, 3 is EAN.
        Select Case optCodigo.EditValue
            Case 1
                Rotinas.tabelas_SELECT_inserirwhere(wc_where, "produto", "produto.codbarras", "String", 0, Today, wc_codigo, 0, False, "=")
            Case 2
                Rotinas.tabelas_SELECT_inserirwhere(wc_where, "produto", "produto.codproprio", "String", 0, Today, wc_codigo, 0, False, "=")
            Case 3
                Rotinas.tabelas_SELECT_inserirwhere(wc_where, "produto", "produto.codEAN", "String", 0, Today, wc_codigo, 0, False, "=")
        End Select

        '###############################################################################################

        tbmodelo.Rows.Clear()
        ' Both result tables are emptied, but only tbmodelo is bound to the grid.
        tbproduto_modelo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbproduto_modelo = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, wc_tabela, wc_campos, wc_where, wc_join, wc_order, wc_group)

                'pegando modelo
                tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, 0, True, True)
                ' tbmodelo is first filled by a call with code 0 and both flags True, so it holds
                ' a server table even when the lookup fails. A lookup with no rows clears it,
                ' which leads to the not-registered message below; otherwise the model of the
                ' first matching product is fetched with the status flags.
                If Rotinas.tb_Vazia(tbproduto_modelo) = False Then
                    If tbproduto_modelo.Rows.Count = 0 Then
                        tbmodelo.Rows.Clear()
                    Else
                        tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, tbproduto_modelo.Rows(0)("codigo"), wl_ativo1, wl_ativo2)
                    End If
                End If


            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbproduto_modelo = objservidor.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, wc_tabela, wc_campos, wc_where, wc_join, wc_order, wc_group)

                'pegando modelo
                tbmodelo = objservidor.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, 0, True, True)
                ' Same sequence as the "D" branch, through the SOAP client.
                If Rotinas.tb_Vazia(tbproduto_modelo) = False Then
                    If tbproduto_modelo.Rows.Count = 0 Then
                        tbmodelo.Rows.Clear()
                    Else
                        tbmodelo = objservidor.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, tbproduto_modelo.Rows(0)("codigo"), wl_ativo1, wl_ativo2)
                    End If
                End If

            End If
            Rotinas.fechar_aguardando()

            ' Either table failing Rotinas.tb_Vazia counts as a server failure.
            If Rotinas.tb_Vazia(tbproduto_modelo) = True Or Rotinas.tb_Vazia(tbmodelo) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Zero rows covers both a code with no matching product and an empty model result, and
            ' both are reported as not registered.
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
    ''' Searches models by a fragment of their description typed in TextEdit1, applying the status
    ''' filter.
    ''' </summary>
    Public Function filtrar_descricao() As Boolean

        variaveis_status()

        Dim wc_descricao As String
        wc_descricao = Trim(TextEdit1.Text)

        ' Blank text returns before clearing or querying, so the grid keeps its current rows.
        If wc_descricao = "" Then
            Return False
        End If

        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_partedescricao(VariaveisPublicas.wn_wregcliente, wc_descricao, wl_ativo1, wl_ativo2)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbmodelo = objservidor.dsProduto_modelo_partedescricao(VariaveisPublicas.wn_wregcliente, wc_descricao, wl_ativo1, wl_ativo2)
            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' A successful call with no match shows a warning. The grid stays empty because the
            ' previously bound table was cleared above.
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
    ''' Loads the models of the brand chosen in LookUpEdit1, applying the status filter.
    ''' </summary>
    Public Function filtrar_marca() As Boolean

        variaveis_status()

        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codmarca(VariaveisPublicas.wn_wregcliente, LookUpEdit1.EditValue, wl_ativo1, wl_ativo2)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbmodelo = objservidor.dsProduto_modelo_codmarca(VariaveisPublicas.wn_wregcliente, LookUpEdit1.EditValue, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) = True Then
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
    ''' Loads all models, restricted only by the status filter.
    ''' </summary>
    Public Function filtrar_todos() As Boolean

        variaveis_status()

        tbmodelo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo(VariaveisPublicas.wn_wregcliente, wl_ativo1, wl_ativo2)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbmodelo = objservidor.dsProduto_modelo(VariaveisPublicas.wn_wregcliente, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) = True Then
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
    ''' Loads the single model with code wn_codigo into the grid, applying the status filter.
    ''' </summary>
    Public Function filtrar_codigo_produto(ByVal wn_codigo As Int32) As Boolean

        variaveis_status()

        tbmodelo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, wn_codigo, wl_ativo1, wl_ativo2)
            Else
                Dim objservidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objservidor = Rotinas.criar_obj_web(0)
                tbmodelo = objservidor.dsProduto_modelo_codigo(VariaveisPublicas.wn_wregcliente, wn_codigo, wl_ativo1, wl_ativo2)
            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbmodelo) = True Then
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
    ''' Maps cmbStatus to the two flags every server query receives: index 0 (ATIVOS) gives
    ''' True/True, 1 (INATIVOS) gives False/False, 2 (AMBOS) gives True/False. With no selection
    ''' (index -1) the flags keep their last values, which are False/False before any assignment.
    ''' </summary>
    Public Function variaveis_status() As Boolean

        Select Case cmbStatus.SelectedIndex
            Case 0 'ativos
                wl_ativo1 = True
                wl_ativo2 = True
            Case 1 'inativos
                wl_ativo1 = False
                wl_ativo2 = False
            Case 2 'ambos
                wl_ativo1 = True
                wl_ativo2 = False
        End Select


        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call filtrar_marca()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call filtrar_todos()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Call filtrar_fornecedor()
    End Sub

    Private Sub SimpleButton2_Click_1(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Trims the box in place before searching; filtrar_codigo repeats the blank check.
        TextEdit3.Text = Trim(TextEdit3.Text)

        If TextEdit3.Text = "" Then
            Exit Sub
        End If
        Call filtrar_codigo()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Call filtrar_descricao()
    End Sub

    Private Sub TextEdit3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit3.KeyPress
        ' Unless the legacy system is 8, 9 or 13, each keystroke goes through
        ' Rotinas.so_numeros_dev, whose result decides whether the key is swallowed. Enter then
        ' runs the code search on the trimmed text.
        If VariaveisPublicas.wn_sistema_anterior <> 8 And _
            VariaveisPublicas.wn_sistema_anterior <> 9 And _
            VariaveisPublicas.wn_sistema_anterior <> 13 Then
            e.Handled = Rotinas.so_numeros_dev(e, TextEdit3)
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit3.Text = Trim(TextEdit3.Text)

            If TextEdit3.Text = "" Then
                Exit Sub
            End If
            Call filtrar_codigo()
        End If

    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress

        ' Enter runs the description search; filtrar_descricao itself ignores blank text.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Call filtrar_descricao()
        End If

    End Sub

    Private Sub navSelecionarProduto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarProduto.LinkClicked

        ' Opens the color dialog for the focused row only. selecionarcor is set to True after
        ' selecionar_modelo has filled stModelo.
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If selecionar_modelo(Rotinas.wn_linhadev(GridView1)) = True Then
            VariaveisPublicas.stModelo.selecionarcor = True
            frmSelecionaModeloCorMultipla.ShowDialog()
        End If

    End Sub

    Private Sub navMarcados_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcados.LinkClicked

        If GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim wn_linha As Integer

        ' Opens the color dialog once per selected row, in grid order, with selecionarcor False.
        ' Each pass overwrites stModelo and stPedido before its dialog opens.
        VariaveisPublicas.stModelo.selecionarcor = False

        For wn_linha = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_linha) Then
                ' GetDataSourceRowIndex converts the grid row handle to the tbmodelo row index,
                ' which differs from the handle when the grid is sorted or filtered.
                If selecionar_modelo(GridView1.GetDataSourceRowIndex(wn_linha)) = True Then
                    'selecionou o modelo.
                    frmSelecionaModeloCorMultipla.ShowDialog()
                End If
            End If
        Next

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies one tbmodelo row into VariaveisPublicas.stModelo and records it as the last model
    ''' used in stPedido. wn_linha must be an index into tbmodelo, not a grid row handle.
    ''' </summary>
    Public Function selecionar_modelo(ByVal wn_linha As Integer) As Boolean

        'preenchendo a estrutura publica
        Dim dr As DataRow
        dr = tbmodelo.Rows(wn_linha)
        VariaveisPublicas.stModelo.cod_modelo = dr("codigo")
        VariaveisPublicas.stModelo.descr_modelo = dr("descricao")
        ' Brand, gender and category descriptions are looked up by code in dsTabelas through
        ' Rotinas.find_dataset, while the codes themselves come from the model row.
        VariaveisPublicas.stModelo.descr_marca = Rotinas.find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", dr("cod_marca"))
        VariaveisPublicas.stModelo.descr_genero = Rotinas.find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", dr("cod_genero"))
        VariaveisPublicas.stModelo.descr_categoria = Rotinas.find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", dr("cod_categoria"))
        VariaveisPublicas.stModelo.cod_marca = dr("cod_marca")
        VariaveisPublicas.stModelo.ativomp = dr("ativomp")
        VariaveisPublicas.stModelo.confirma = True

        ' The last-used fields in stPedido mirror the values just stored in stModelo.
        VariaveisPublicas.stPedido.ultimomodelousado = VariaveisPublicas.stModelo.cod_modelo
        VariaveisPublicas.stPedido.ultimomarcausado = VariaveisPublicas.stModelo.cod_marca
        VariaveisPublicas.stPedido.ultimodescrmodelousado = VariaveisPublicas.stModelo.descr_modelo
        VariaveisPublicas.stPedido.ultimodescrgenerousado = VariaveisPublicas.stModelo.descr_genero
        dr = Nothing

        Return True

    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current column layout under the form name, the same key read at load.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the saved layout stored under this form's name.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
