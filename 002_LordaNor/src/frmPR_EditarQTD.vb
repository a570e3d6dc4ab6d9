''' <summary>
''' Edits which stores, brands, groups, genres, categories, subcategories and collections take part
''' in a quantity-based promotion discount. On load, carrega_dataset fetches the promotion's saved
''' selections and the six lookup tables in one request, and marcar_tabelas pre-checks the lookup
''' rows already used. carrega_lojas and marcar_lojas then rebuild the store list from
''' frmPR_MarcaCategoria.tbLoja. Saving runs in a fixed order: pending grid edits are posted,
''' conta_ok validates each table, the store choice is checked, and then the checked codes and the
''' store codes are packed into new tables and sent to the server. The form shares dsPromo, the
''' store rows in DsBancas.escolhe_loja, and the wl_temmarcado flag that conta_ok sets during
''' validation.
''' </summary>
Public Class frmPR_EditarQTD

    Dim dsPromo As New DataSet
    Dim wl_iniciando As Boolean
    Dim wl_temmarcado As Boolean
    Private Sub frmPR_EditarQTD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_iniciando = True
        ' carrega_dataset returns False when the tables could not be loaded. In that case
        ' the form is disposed during Load.
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        Else
            ' Saved store rows mean the promotion was limited to some stores, so the list starts
            ' unchecked and marcar_lojas checks the saved ones. With no saved rows, every store
            ' starts checked and the option is set to "T" (all stores).
            If dsPromo.Tables("pr_lojas").Rows.Count <> 0 Then
                wl_iniciando = False
                carrega_lojas(False)
                marcar_lojas()
            Else
                carrega_lojas(True)
                optLoja.EditValue = "T"
                GridControl2.Enabled = False
                fraSelecaoMarca.Enabled = False
            End If
        End If

        'Mostrar botões conforme acesso
        navSalvar.Visible = Not stPromocao.sovisualizar
        optLoja.Visible = Not stPromocao.sovisualizar

        '-----------------
        Dim drQtd As DataRow
        ' Copies quantity, discount type and discount from the promotion row that wn_linhadev
        ' returns for the calling form's GridView1, so frmPR_MarcaCategoria must still be open
        ' with that row available.
        drQtd = frmPR_MarcaCategoria.tbPromocoes.Rows(wn_linhadev(frmPR_MarcaCategoria.GridView1))
        calQtd.Value = drQtd("qtdpecas")
        optTipoDesconto.EditValue = drQtd("tipodesconto")
        calDesconto.Value = drQtd("desconto")
        drQtd = Nothing

        ' Column 0 of each grid holds the check box, so in view-only mode the user cannot focus or
        ' change any selection.
        GridView1.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView1.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView2.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView2.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView3.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView3.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView4.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView4.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView5.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView5.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView6.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView6.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView7.Columns(0).OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        GridView7.Columns(0).OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        If stPromocao.sovisualizar Then
            fraSelecaoMarca.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the store selection table from frmPR_MarcaCategoria.tbLoja, giving every store the
    ''' same initial check state, wl_marcar. The table is cleared first, so the row just added
    ''' always sits at index wn_ind. The function always returns True.
    ''' </summary>
    Public Function carrega_lojas(ByVal wl_marcar As Boolean)
        '=================
        Dim wn_ind As Integer
        DsBancas.escolhe_loja.Rows.Clear()
        For wn_ind = 0 To frmPR_MarcaCategoria.tbLoja.Rows.Count - 1
            Dim dr As DataRow
            dr = frmPR_MarcaCategoria.tbLoja.Rows(wn_ind)
            DsBancas.escolhe_loja.Rows.Add()
            DsBancas.escolhe_loja.Rows(wn_ind)("marcar") = wl_marcar
            DsBancas.escolhe_loja.Rows(wn_ind)("codigo") = dr("codigo")
            dr = Nothing
        Next
        LojaresumoBindingSource.DataSource = frmPR_MarcaCategoria.tbLoja

        Return True
    End Function
    ''' <summary>
    ''' Builds one batch of select requests in tbSelect and loads them all into dsPromo with a
    ''' single call. Returns False after showing an error when the server returns no tables or the
    ''' call throws. On success, the six lookup tables are pre-checked and bound to the grids.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        dsPromo.Tables.Clear()
        Dim tbSelect As New dsApoio.TabelasSelectDataTable

        '=================
        '=================
        inserir_pedido_select(tbSelect, "pr_lojas", "pr_lojas", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdmarca", "pr_qtdmarca", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdgrupo", "pr_qtdgrupo", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdgenero", "pr_qtdgenero", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdcategoria", "pr_qtdcategoria", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdsubcategoria", "pr_qtdsubcategoria", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")
        inserir_pedido_select(tbSelect, "pr_qtdcolecao", "pr_qtdcolecao", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")

        ' Each lookup request adds a computed bit column "ok" that starts at 0 and sorts by
        ' descricao. That column is what the grid check boxes edit and what conta_ok and the save
        ' loop read.
        inserir_pedido_select(tbSelect, "marca", "marca", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbSelect, "grupo", "grupo", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbSelect, "genero", "genero", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbSelect, "categoria", "categoria", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbSelect, "subcategoria", "subcategoria", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbSelect, "colecao", "colecao", "cast(0 as bit) as ok,codigo,descricao", "", 0, "", 0, "descricao", "", "")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type goes through the SOAP
            ' client that criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                dsPromo = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbSelect)
            Else
                Dim v_ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                v_ws = criar_obj_web(0)
                dsPromo = v_ws.carrega_lista_tabelas(wn_wregcliente, tbSelect)
            End If
            fechar_aguardando()

            ' An empty DataSet means nothing came back, so the form cannot continue; Load then
            ' disposes it.
            If dsPromo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            marcar_tabelas(dsPromo.Tables("pr_qtdmarca"), dsPromo.Tables("marca"))
            marcar_tabelas(dsPromo.Tables("pr_qtdgrupo"), dsPromo.Tables("grupo"))
            marcar_tabelas(dsPromo.Tables("pr_qtdgenero"), dsPromo.Tables("genero"))
            marcar_tabelas(dsPromo.Tables("pr_qtdcategoria"), dsPromo.Tables("categoria"))
            marcar_tabelas(dsPromo.Tables("pr_qtdsubcategoria"), dsPromo.Tables("subcategoria"))
            marcar_tabelas(dsPromo.Tables("pr_qtdcolecao"), dsPromo.Tables("colecao"))

            ' The binding source numbers do not follow the table order: 3 is bound to colecao, and
            ' 4 and 5 to categoria and subcategoria.
            PrqtdpadraoBindingSource.DataSource = dsPromo.Tables("marca")
            PrqtdpadraoBindingSource1.DataSource = dsPromo.Tables("grupo")
            PrqtdpadraoBindingSource2.DataSource = dsPromo.Tables("genero")
            PrqtdpadraoBindingSource4.DataSource = dsPromo.Tables("categoria")
            PrqtdpadraoBindingSource5.DataSource = dsPromo.Tables("subcategoria")
            PrqtdpadraoBindingSource3.DataSource = dsPromo.Tables("colecao")

        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception skips the
            ' fechar_aguardando call inside the Try.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


        Return True
    End Function
    ''' <summary>
    ''' Checks "ok" on every product row whose codigo matches a coduso value in the promotion table.
    ''' For example, brands 1, 2 and 3 with promotion rows holding coduso 2 leave only brand 2
    ''' checked. AcceptChanges makes these checks part of the rows' original state, so they do not
    ''' show up as pending edits. Each product row is compared against every promotion row, which
    ''' costs products × promotion rows comparisons.
    ''' </summary>
    Public Function marcar_tabelas(ByVal tbPromocao As DataTable, ByVal tbProduto As DataTable) As Boolean
        Dim wn_indprod, wn_indpromo As Integer
        For wn_indprod = 0 To tbProduto.Rows.Count - 1
            Dim dr As DataRow
            dr = tbProduto.Rows(wn_indprod)
            '===========================================
            For wn_indpromo = 0 To tbPromocao.Rows.Count - 1
                If dr("codigo") = tbPromocao.Rows(wn_indpromo)("coduso") Then
                    dr("ok") = True
                    Exit For
                End If
            Next
            '===========================================
            dr = Nothing
        Next
        tbProduto.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Checks each store listed in pr_lojas and then decides the store option. If any store is
    ''' still unchecked, the option becomes "E" (chosen stores) and the store grid is enabled. If
    ''' every store ended up checked, the option becomes "T" and the grid is disabled. For example,
    ''' with 3 stores and 2 saved, the result is "E"; with all 3 saved, it is "T".
    ''' </summary>
    Public Function marcar_lojas() As Boolean
        Dim wn_indprom, wn_ind As Integer
        For wn_indprom = 0 To dsPromo.Tables("pr_lojas").Rows.Count - 1
            Dim drP As DataRow
            drP = dsPromo.Tables("pr_lojas").Rows(wn_indprom)
            For wn_ind = 0 To DsBancas.escolhe_loja.Rows.Count - 1
                If drP("cod_loja") = DsBancas.escolhe_loja.Rows(wn_ind)("codigo") Then
                    DsBancas.escolhe_loja.Rows(wn_ind)("marcar") = True
                    Exit For
                End If
            Next
            drP = Nothing
        Next
        '============================
        Dim wl_temn As Boolean
        wl_temn = False
        For wn_ind = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            If DsBancas.escolhe_loja.Rows(wn_ind)("marcar") = False Then
                wl_temn = True
                Exit For
            End If
        Next

        If wl_temn = True Then
            optLoja.EditValue = "E"
            GridControl2.Enabled = True
            fraSelecaoMarca.Enabled = True
        Else
            optLoja.EditValue = "T"
            GridControl2.Enabled = False
            fraSelecaoMarca.Enabled = False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Counts the checked rows in tbPadrao and writes that count into the frame caption. For
    ''' example, text "Marca" with 3 checked rows gives "Marca (3)".
    ''' </summary>
    Public Function cabecalho_frame(ByVal fraPadrao As DevExpress.XtraEditors.GroupControl,
                                    ByVal wc_texto As String,
                                    ByVal tbPadrao As DataTable)
        Dim wn_ind, wn_qtd As Integer
        wn_qtd = 0
        For wn_ind = 0 To tbPadrao.Rows.Count - 1
            Dim dr As DataRow
            dr = tbPadrao.Rows(wn_ind)
            If dr("ok") = True Then
                wn_qtd += 1
            End If
            dr = Nothing
        Next
        fraPadrao.Text = wc_texto & " (" & wn_qtd & ")"
        Return True
    End Function
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' "T" applies the promotion to all stores, so choosing individual stores is disabled. Any
        ' other value enables the store grid and the selection frame.
        If optLoja.EditValue = "T" Then
            GridControl2.Enabled = False
            fraSelecaoMarca.Enabled = False
        Else
            GridControl2.Enabled = True
            fraSelecaoMarca.Enabled = True
        End If
    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        '============================
        PrqtdpadraoBindingSource.EndEdit()
        PrqtdpadraoBindingSource1.EndEdit()
        PrqtdpadraoBindingSource2.EndEdit()
        PrqtdpadraoBindingSource4.EndEdit()
        PrqtdpadraoBindingSource5.EndEdit()
        PrqtdpadraoBindingSource3.EndEdit()
        GridView1.PostEditor()
        GridView2.PostEditor()
        GridView3.PostEditor()
        GridView4.PostEditor()
        GridView5.PostEditor()
        GridView6.PostEditor()
        GridView7.PostEditor()

        '============================
        wl_temmarcado = False
        ' The tables are validated in this order, and the first fully checked table stops the save
        ' with its own message.
        If conta_ok(dsPromo.Tables("marca"), "MARCA") = False Then
            Return
        End If
        If conta_ok(dsPromo.Tables("grupo"), "GRUPO") = False Then
            Return
        End If
        If conta_ok(dsPromo.Tables("genero"), "GÊNERO") = False Then
            Return
        End If
        If conta_ok(dsPromo.Tables("categoria"), "CATEGORIA") = False Then
            Return
        End If
        If conta_ok(dsPromo.Tables("subcategoria"), "SUBCATEGORIA") = False Then
            Return
        End If
        If conta_ok(dsPromo.Tables("colecao"), "COLEÇÃO") = False Then
            Return
        End If
        ' Passing every table is not enough: at least one row must be checked somewhere, otherwise
        ' the discount would have no criteria.
        If wl_temmarcado = False Then
            mensagem("Atenção!", "Selecione os critérios para desconto.")
            Return
        End If
        '-----------------------------------
        PrqtdpadraoBindingSource.DataSource = dsPromo.Tables("marca")
        PrqtdpadraoBindingSource1.DataSource = dsPromo.Tables("grupo")
        PrqtdpadraoBindingSource2.DataSource = dsPromo.Tables("genero")
        PrqtdpadraoBindingSource4.DataSource = dsPromo.Tables("categoria")
        PrqtdpadraoBindingSource5.DataSource = dsPromo.Tables("subcategoria")
        PrqtdpadraoBindingSource3.DataSource = dsPromo.Tables("colecao")

        'testar se tem lojas marcadaS OU SE MARCAR TODAS
        If optLoja.EditValue = "E" Then
            If tem_loja_marcada() = False Then
                mensagem("Atenção!", "Selecione as lojas que irão participar da promoção.")
                Return
            End If
        End If
        '======================================================
        If confirma("Salvar", "Confirma descontos ?") = False Then
            Return
        End If

        ' Each outgoing table is named after its lookup table and gets an integer "codigo" column.
        ' It receives one row per checked code. For example, brands 2 and 5 checked out of 10
        ' gives a "marca" table with two rows, 2 and 5. Tables with nothing checked are sent
        ' empty.
        Dim dsSalvar As New DataSet
        criar_tabela("marca", dsSalvar)
        criar_tabela("grupo", dsSalvar)
        criar_tabela("genero", dsSalvar)
        criar_tabela("categoria", dsSalvar)
        criar_tabela("subcategoria", dsSalvar)
        criar_tabela("colecao", dsSalvar)

        dsSalvar.Tables("marca").Columns.Add("codigo", GetType(Integer))
        dsSalvar.Tables("grupo").Columns.Add("codigo", GetType(Integer))
        dsSalvar.Tables("genero").Columns.Add("codigo", GetType(Integer))
        dsSalvar.Tables("categoria").Columns.Add("codigo", GetType(Integer))
        dsSalvar.Tables("subcategoria").Columns.Add("codigo", GetType(Integer))
        dsSalvar.Tables("colecao").Columns.Add("codigo", GetType(Integer))

        Dim wn_ind As Integer

        '---------------------------------------------MARCA
        For wn_ind = 0 To dsPromo.Tables("marca").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("marca").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("marca").Rows.Add()
                dsSalvar.Tables("marca").Rows(dsSalvar.Tables("marca").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------GRUPO
        For wn_ind = 0 To dsPromo.Tables("grupo").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("grupo").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("grupo").Rows.Add()
                dsSalvar.Tables("grupo").Rows(dsSalvar.Tables("grupo").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------GENERO
        For wn_ind = 0 To dsPromo.Tables("genero").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("genero").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("genero").Rows.Add()
                dsSalvar.Tables("genero").Rows(dsSalvar.Tables("genero").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------CATEGORIA
        For wn_ind = 0 To dsPromo.Tables("categoria").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("categoria").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("categoria").Rows.Add()
                dsSalvar.Tables("categoria").Rows(dsSalvar.Tables("categoria").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------SUBCATEGORIA
        For wn_ind = 0 To dsPromo.Tables("subcategoria").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("subcategoria").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("subcategoria").Rows.Add()
                dsSalvar.Tables("subcategoria").Rows(dsSalvar.Tables("subcategoria").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------COLECAO
        For wn_ind = 0 To dsPromo.Tables("colecao").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("colecao").Rows(wn_ind)
            If dr("ok") = True Then
                dsSalvar.Tables("colecao").Rows.Add()
                dsSalvar.Tables("colecao").Rows(dsSalvar.Tables("colecao").Rows.Count - 1)("codigo") = dr("codigo")
            End If
            dr = Nothing
        Next
        '---------------------------------------------LOJAS
        Dim tbLoja As New DataTable("lojas")
        tbLoja.Columns.Add("cod_loja", GetType(Integer))
        For wn_ind = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            Dim dr As DataRow
            dr = DsBancas.escolhe_loja.Rows(wn_ind)
            If optLoja.EditValue = "T" Then
                tbLoja.Rows.Add()
                tbLoja.Rows(tbLoja.Rows.Count - 1)("cod_loja") = dr("codigo")
            Else
                If dr("marcar") = True Then
                    tbLoja.Rows.Add()
                    tbLoja.Rows(tbLoja.Rows.Count - 1)("cod_loja") = dr("codigo")
                End If
            End If

            dr = Nothing
        Next
        tbLoja.AcceptChanges()

        '-----------------------------------------
        Dim wl_retorno As Boolean = True
        Dim tbRet As New DataTable
        ' In access mode "D", the promotion code, the selected criteria and the store table are
        ' sent to WebServiceLocal.frmPR_SalvarTipo3, which returns a result table. An exception
        ' only sets wl_retorno to False, so the user sees a connection message instead of the
        ' exception text.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRet = WebServiceLocal.frmPR_SalvarTipo3(wn_wregcliente,
                                                         stPromocao.codcabec,
                                                          dsSalvar,
                                                          tbLoja)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim v_ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                v_ws = criar_obj_web(0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wl_retorno = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        Else
            ' The first row of the result carries "vf" (success) and "mensagem". On success,
            ' wl_confirma is set to True and the form is disposed; on failure, the server's
            ' message is shown and the form stays open.
            If tbRet.Rows(0)("vf") = False Then
                erro_comum(tbRet.Rows(0)("mensagem"))
            Else
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns False, after showing a warning, when every row of the table is checked. It also sets
    ''' the shared wl_temmarcado to True as soon as it finds one checked row, and navSalvar reads
    ''' that flag after all six calls.
    ''' </summary>
    Public Function conta_ok(ByVal tbPadrao As DataTable, ByVal wc_tabela As String) As Boolean
        Dim wn_ind, wn_desc As Integer
        wn_desc = 0
        For wn_ind = 0 To tbPadrao.Rows.Count - 1
            Dim dr As DataRow
            dr = tbPadrao.Rows(wn_ind)
            If dr("ok") = True Then
                wn_desc += 1
                wl_temmarcado = True
            End If
            dr = Nothing
        Next

        ' A table with every row marked is rejected, because "all options" has to be expressed by
        ' leaving the table unmarked. For example, 4 brands with 4 marked stops the save. A table
        ' with no rows passes, since nothing in it can be marked.
        If wn_desc > 0 AndAlso wn_desc = tbPadrao.Rows.Count Then
            mensagem("Atenção!", "Se a for usar todas as opções de uma tabela, deixe sem nenhuma marcação. Tabela: " & wc_tabela & ".")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Stops at the first checked store. An empty store table or one with nothing checked returns
    ''' False.
    ''' </summary>
    Public Function tem_loja_marcada() As Boolean
        Dim wl_temn As Boolean
        wl_temn = False
        Dim wn_ind As Integer
        '============================
        For wn_ind = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            If DsBancas.escolhe_loja.Rows(wn_ind)("marcar") = True Then
                wl_temn = True
                Exit For
            End If
        Next
        Return wl_temn
    End Function
    Private Sub cmdMarca_Click(sender As Object, e As EventArgs) Handles cmdMarca.Click
        marca_desmarca_lojas(True)
    End Sub

    Private Sub cmdDesmarca_Click(sender As Object, e As EventArgs) Handles cmdDesmarca.Click
        marca_desmarca_lojas(False)
    End Sub
    ''' <summary>
    ''' Sets the check state of every store to wl_marca. AcceptChanges keeps this bulk change as the
    ''' rows' current original state.
    ''' </summary>
    Public Function marca_desmarca_lojas(ByVal wl_marca As Boolean) As Boolean
        Dim wn_ind As Integer
        For wn_ind = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            Dim dr As DataRow
            dr = DsBancas.escolhe_loja.Rows(wn_ind)
            dr("marcar") = wl_marca
            dr = Nothing
        Next
        DsBancas.escolhe_loja.AcceptChanges()

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' In view-only mode nothing can have been changed, so the form closes without asking for
        ' confirmation.
        If stPromocao.sovisualizar = True Then
            Me.Dispose()
            Return
        End If
        '============================
        If confirma("Sair", "Deseja sair sem salvar ?") = False Then
            Return
        End If
        Me.Dispose()
    End Sub
End Class
