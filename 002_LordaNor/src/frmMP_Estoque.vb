''' <summary>
''' Loads lookup tables (brands, stores, groups, genders, categories, subcategories, collections)
''' from the server, lets the user filter stock by brand and by stores, and fetches a stock table
''' that feeds the grid. Every server call goes to WebServiceLocal when wc_tipoacesso is "D" and
''' otherwise to a SOAP client, with a wait indicator closed on both success and error. Load runs
''' carregar_dataset first; the search button then checks the store filter, fills tbEnvioLojas, and
''' replaces tbestoque_por_marca. The navigation links read the selected grid row through
''' wn_linhadev, using it as a row index into tbestoque_por_marca, and open either the marketplace
''' maintenance dialog or the stock dialog.
''' </summary>
Public Class frmMP_Estoque

    ''' <summary>
    ''' wn_codmarca 0 means no brand filter; wn_codloja 0 means no store restriction and -1 means
    ''' several stores, whose codes travel in tbEnvioLojas.
    ''' </summary>
    Dim wn_codmarca, wn_codloja As Integer
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Replaced by the server result on each search, so row indices taken from the grid refer to
    ''' the latest query.
    ''' </summary>
    Public tbestoque_por_marca As New DataTable
    ''' <summary>
    ''' One integer column "codigo" listing the store codes sent with the stock query; left empty
    ''' when there is no store restriction.
    ''' </summary>
    Dim tbEnvioLojas As New DataTable("lojas")
    Dim wn_filtroloja, wn_filtromarca As Integer
    ''' <summary>
    ''' Set by navIncluirEditar to the first and last row of the run of adjacent rows that share the
    ''' selected model.
    ''' </summary>
    Public wn_iniciofor, wn_finalfor As Integer
    ''' <summary>
    ''' Set as a side effect of verificar_codigo_modelo_mp, so it is only meaningful right after
    ''' that call.
    ''' </summary>
    Dim wl_bloqueioeditar As Boolean
    Private Sub frmMP_Estoque_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)
        wn_codmarca = 0
        wn_codloja = 0
        ' Defaults: brand filter on (1) with its lookup enabled, store filter off (2) with the
        ' store combo disabled.
        Me.optMarca.EditValue = 1
        Me.LookUpEdit1.Enabled = True
        Me.optLoja.EditValue = 2
        Me.cmbLoja.Enabled = False
        wn_filtroloja = 0
        wn_filtromarca = 0
        optStatus.EditValue = 1
        optEAN.EditValue = 1

        'carregar combos

        tbestoque_por_marca.Rows.Clear()
        ' If the lookup tables cannot be loaded, the form disposes itself and skips the setup
        ' below.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' The column is added only when missing, so running Load again does not duplicate it.
        If tbEnvioLojas.Columns.Count = 0 Then
            tbEnvioLojas.Columns.Add("codigo", GetType(Integer))
        End If

        tbEnvioLojas.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Queues seven select requests and fetches them in one call; stores are limited to
    ''' ativoretaguarda = 1 and ordered by fantasia. Returns False when the server returns no tables
    ''' or anything throws, for example when the brand table is empty at the default selection
    ''' below.
    ''' </summary>
    Function carregar_dataset() As Boolean
        'carregar dataset
        Dim tbPedido_tabelas As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbPedido_tabelas, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbPedido_tabelas, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")
        inserir_pedido_select(tbPedido_tabelas, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido_tabelas, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido_tabelas, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido_tabelas, "subcategoria", "subcategoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido_tabelas, "colecao", "colecao", "*", "", 0, "", 0, "codigo", "", "")
        ' Clears the old tables so that a failed call cannot leave stale lookups behind.
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbPedido_tabelas)
            Else
                Dim wbj_NvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbj_NvRetaguarda = criar_obj_web(0)
                dsTabelas = wbj_NvRetaguarda.carrega_lista_tabelas(wn_wregcliente, tbPedido_tabelas)
            End If
            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("loja")

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")

            ' Preselects the first brand; an empty brand table throws here and ends in the Catch,
            ' returning False.
            Me.LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Search: resolves the brand and store filters, sends them with optStatus and optEAN, and
    ''' rebuilds the grid source.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        '-- verificar se todas lojas estão no filtro lojas
        Dim wl_status As Boolean
        wl_status = verifica_combo_loja()
        If wl_status = False Then
            Exit Sub
        End If

        wn_codmarca = 0
        wn_filtromarca = 0
        wn_codloja = 0
        ' The brand is used only while the brand option is 1; otherwise wn_codmarca stays 0.
        If Me.optMarca.EditValue = 1 Then
            wn_codmarca = Me.LookUpEdit1.EditValue
            '-- grava no filtro
            wn_filtromarca = wn_codmarca
        End If
        ' Example: stores 3 and 7 checked gives wn_codloja -1 and rows 3 and 7 in tbEnvioLojas;
        ' store 3 alone gives wn_codloja 3 and a single row 3; store option 2 gives 0 and an empty
        ' table.
        If Me.optLoja.EditValue = 1 Then
            If Me.cmbLoja.Properties.Items.GetCheckedValues.Count = 1 Then
                wn_codloja = CType(Me.cmbLoja.Properties.Items.GetCheckedValues(0), Integer)
                wn_filtroloja = CType(Me.cmbLoja.Properties.Items.GetCheckedValues(0), Integer)
            Else
                wn_codloja = -1
                wn_filtroloja = -1
            End If
        End If

        Me.tbEnvioLojas.Rows.Clear()

        If wn_codloja = -1 Then
            For wK As Integer = 0 To Me.cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                Dim wn_codlojaaux As Object = Me.cmbLoja.Properties.Items.GetCheckedValues.Item(wK)
                tbEnvioLojas.Rows.Add()
                ' Rows(wK) addresses the row just added, because the table was cleared before the
                ' loop.
                tbEnvioLojas.Rows(wK).Item("codigo") = CInt(wn_codlojaaux.ToString())
                wn_codlojaaux = Nothing
            Next
        Else
            If wn_codloja <> 0 Then
                tbEnvioLojas.Rows.Add()
                tbEnvioLojas.Rows(0).Item("codigo") = wn_codloja

            End If
        End If

        Me.tbestoque_por_marca.Rows.Clear()

        '-- gera tb estoque
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbestoque_por_marca = WebServiceLocal.frmMP_Estoque_Geral(wn_wregcliente, wn_codmarca, Me.tbEnvioLojas, Me.optStatus.EditValue, Me.optEAN.EditValue)
            Else
                Dim wbj_NvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbj_NvRetaguarda = criar_obj_web(5)
                tbestoque_por_marca = wbj_NvRetaguarda.frmMP_Estoque_Geral(wn_wregcliente, wn_codmarca, Me.tbEnvioLojas, Me.optStatus.EditValue, Me.optEAN.EditValue)
            End If

            fechar_aguardando()

            ' An empty result is reported as a failure, and the previous binding is left in place.
            If tb_Vazia(tbestoque_por_marca) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Each row starts with "VAZIO" and is replaced by the month/year from retorna_mes_ano
            ' only when dtrecebeult is non-null and a valid date.
            tbestoque_por_marca.Columns.Add("mesano", GetType(String))
            For wK As Integer = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(wK)
                    .Item("mesano") = "VAZIO"
                    If IsDBNull(.Item("dtrecebeult")) = False Then
                        If IsDate(.Item("dtrecebeult")) Then
                            .Item("mesano") = retorna_mes_ano(CDate(.Item("dtrecebeult")), True, True)
                        End If
                    End If
                End With
            Next
            ' Commits the filled column so the rows do not stay marked as modified before binding.
            tbestoque_por_marca.AcceptChanges()
            Me.EstoquegeralnovoBindingSource.DataSource = tbestoque_por_marca


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Returns True when the store filter is off, and False with a warning when it is on but no
    ''' store is checked. When every store is checked, it switches the option to 2 and disables the
    ''' combo, so the caller sends no store restriction. Example: 5 stores listed and 5 checked
    ''' leaves wn_codloja at 0 with an empty tbEnvioLojas.
    ''' </summary>
    Function verifica_combo_loja() As Boolean
        If Me.optLoja.EditValue = 2 Then
            Return True
        End If
        If Me.cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
            mensagem("Atenção!", "Selecione pelo menos uma loja.")
            Me.cmbLoja.Focus()
            Return False
        End If
        '-- verificar se todas lojas estão no filtro lojas
        If Me.cmbLoja.Properties.Items.Count = Me.cmbLoja.Properties.Items.GetCheckedValues.Count Then
            Me.optLoja.EditValue = 2
            Me.cmbLoja.Enabled = False
            Return True
        End If
        Return True
    End Function
    ''' <summary>
    ''' Keeps the brand lookup usable only while the brand option is 1.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If Me.optMarca.EditValue = 1 Then
            Me.LookUpEdit1.Enabled = True
        Else
            Me.LookUpEdit1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the store combo usable only while the store option is 1.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If Me.optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the model of the selected row, then scans up and down while codigo_modelo matches, so
    ''' rows of one model must be adjacent. Example: rows 4 to 7 hold model 12 and row 5 is
    ''' selected, giving wn_iniciofor 4 and wn_finalfor 7. The selected row always matches, so both
    ''' bounds are set. It then inserts ("I") when the model has no marketplace record, or alters
    ''' ("A") when it has one and editing is not blocked.
    ''' </summary>
    Private Sub navIncluirEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirEditar.LinkClicked
        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If
        '-- buscar codigo do modelo
        Dim wn_codigomodelo As Integer = 0
        Dim wn_linha As Integer
        With Me.tbestoque_por_marca.Rows(wn_linhadev(Me.GridView1))
            wn_codigomodelo = .Item("codigo_modelo")
        End With

        wn_linha = wn_linhadev(Me.GridView1)

        Dim wi_x As Integer
        For wi_x = wn_linha To 0 Step -1
            If Me.tbestoque_por_marca.Rows(wi_x).Item("codigo_modelo") = wn_codigomodelo Then
                wn_iniciofor = wi_x
            Else
                Exit For
            End If
        Next

        For wi_x = wn_linhadev(Me.GridView1) To tbestoque_por_marca.Rows.Count - 1
            If Me.tbestoque_por_marca.Rows(wi_x).Item("codigo_modelo") = wn_codigomodelo Then
                wn_finalfor = wi_x
            Else
                Exit For
            End If
        Next


        ' -1 means the lookup failed and was already reported, so nothing opens.
        Dim wn_codmodeloMP As Integer = verificar_codigo_modelo_mp(wn_codigomodelo)

        If wn_codmodeloMP = -1 Then
            Exit Sub
        ElseIf wn_codmodeloMP = 0 Then
            '-- incluir

            stMarketPlace.codmodelo = wn_codigomodelo
            stMarketPlace.codmodelomp = 0
            stMarketPlace.operacao = "I"
            stMarketPlace.nomeform = Me.Name
            frmMP_ProdutosManutencao.ShowDialog()

        Else
            If wl_bloqueioeditar = True Then
                mensagem("Atenção!", "Este produto está com bloqueio para alteração.")
                Exit Sub
            End If
            stMarketPlace.codmodelo = wn_codigomodelo
            stMarketPlace.codmodelomp = wn_codmodeloMP
            stMarketPlace.operacao = "A"
            stMarketPlace.nomeform = Me.Name
            frmMP_ProdutosManutencao.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Looks up mp_modelo by cod_modelo, reading codigo and bloqueioeditar. It returns -1 on error
    ''' or when tb_Vazia flags the result, 0 with the block cleared when there are no rows, and
    ''' otherwise the first row's codigo with its block flag.
    ''' </summary>
    Function verificar_codigo_modelo_mp(ByVal wn_codigo As Integer) As Integer
        '-- verificar se existe modelo cadastrado no MP
        Dim tb_mp_modelo As New DataTable
        Dim wn_codmodeloMP As Integer = -1

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_mp_modelo = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo", "codigo,bloqueioeditar", "codigo", "", "cod_modelo", wn_codigo)
            Else
                Dim wbj_NvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbj_NvRetaguarda = criar_obj_web(0)
                tb_mp_modelo = wbj_NvRetaguarda.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo", "codigo,bloqueioeditar", "codigo", "", "cod_modelo", wn_codigo)
            End If

            fechar_aguardando()
            If tb_Vazia(tb_mp_modelo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return -1
            End If
            If tb_mp_modelo.Rows.Count = 0 Then
                wn_codmodeloMP = 0
                wl_bloqueioeditar = False
            Else
                wn_codmodeloMP = CType(tb_mp_modelo.Rows(0).Item("codigo"), Integer)
                wl_bloqueioeditar = tb_mp_modelo.Rows(0).Item("bloqueioeditar")
            End If

            Return wn_codmodeloMP

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return -1
        End Try

    End Function
    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        consultar_estoque(wn_linhadev(Me.GridView1))
    End Sub

    ''' <summary>
    ''' Copies the model code and description into stModelo and resolves the brand, gender and
    ''' category descriptions through find_dataset against the lookup tables loaded at startup. It
    ''' always returns True.
    ''' </summary>
    Function consultar_estoque(ByVal wn_linha As Integer) As Boolean
        With tbestoque_por_marca.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

        End With

        ' The default instance is disposed first, so ShowDialog opens a fresh frmEstoque that
        ' reads the new stModelo values.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()
        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Layouts are keyed by Me.Name, the same key that Load uses to restore the grid.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
