''' <summary>
''' Edits the gift models and the participating stores of one promotion, identified by
''' stPromocao.codcabec. On load, carrega_dataset fetches the saved model rows and store rows.
''' carrega_lojas builds a store checklist in DsBancas.escolhe_loja from frmPR_Brinde.tbLoja, and
''' marcar_lojas ticks the saved stores. Saving validates prices through consiste_descontos, packs
''' the models and chosen stores into two DataTables and sends them to the server; on success it
''' sets wl_confirma and disposes the form. When stPromocao.sovisualizar is set, the editing
''' controls are hidden or locked so the form only displays the data.
''' </summary>
Public Class frmPR_EditarListaBrinde
    Public dsPromo As New DataSet
    ''' <summary>
    ''' Set True when Load starts and cleared only when the promotion already has saved models.
    ''' </summary>
    Dim wl_iniciando As Boolean
    Private Sub frmPR_EditarListaBrinde_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_iniciando = True

        ' A failed load, whether an exception or an empty DataSet, makes the form dispose itself.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            ' Saved models mean an existing promotion, so the checklist starts unchecked and is
            ' then ticked from pr_lojasbrinde. With no models, the promotion defaults to all
            ' stores, option "T", and the store grid and marking frame are disabled.
            If dsPromo.Tables("pr_modelosbrinde").Rows.Count <> 0 Then
                wl_iniciando = False
                ' The Boolean parameter takes 0 as False and 1 as True, so 0 starts every store
                ' unchecked.
                carrega_lojas(0)
                marcar_lojas()
            Else
                carrega_lojas(1)
                optLoja.EditValue = "T"
                GridControl2.Enabled = False
                fraMarca.Enabled = False
            End If
        End If

        ' In view-only mode, save, include, delete and the store option are hidden, and the net
        ' price column can neither be edited nor focused.
        navSalvar.Visible = Not stPromocao.sovisualizar
        navIncluir.Visible = Not stPromocao.sovisualizar
        navExcluir.Visible = Not stPromocao.sovisualizar
        optLoja.Visible = Not stPromocao.sovisualizar
        GridView1.Columns("precoliquido").OptionsColumn.AllowEdit = Not stPromocao.sovisualizar
        GridView1.Columns("precoliquido").OptionsColumn.AllowFocus = Not stPromocao.sovisualizar
        If stPromocao.sovisualizar Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds escolhe_loja with one row per store in frmPR_Brinde.tbLoja, in the same order, each
    ''' carrying the store code and the given mark. The grid shows tbLoja while the marks live in
    ''' escolhe_loja. The result is always True.
    ''' </summary>
    Public Function carrega_lojas(ByVal wl_marcar As Boolean)

        With DsBancas
            .escolhe_loja.Rows.Clear()

            For c = 0 To frmPR_Brinde.tbLoja.Rows.Count - 1
                With frmPR_Brinde.tbLoja.Rows(c)
                    DsBancas.escolhe_loja.Rows.Add()
                    ' The table was cleared first, so the row just added sits at index c.
                    DsBancas.escolhe_loja.Rows(c).Item("marcar") = wl_marcar
                    DsBancas.escolhe_loja.Rows(c).Item("codigo") = .Item("codigo")
                End With
            Next
        End With
        LojaresumoBindingSource.DataSource = frmPR_Brinde.tbLoja
        Return True
    End Function

    ''' <summary>
    ''' Describes two SELECT queries as six DataTables for tables, fields, joins, filters, order and
    ''' grouping, filled by the tabelas_SELECT helpers under each table name, and sends them to
    ''' select_tabelas_padrao. The returned DataSet replaces dsPromo, so the binding source is
    ''' repointed afterwards.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        dsPromo.Tables.Clear()

        Dim wtabelas As New DataTable("tabelas")
        Dim wcampos As New DataTable("campos")
        Dim wjoin As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim word As New DataTable("order")
        Dim wgroup As New DataTable("group")

        'tabela PR_MODELOSBRINDE
        tabelas_SELECT_criar(wtabelas, wcampos, wjoin, wwhere, word, wgroup)
        tabelas_SELECT_inserirtabela(wtabelas, "pr_modelosbrinde", "pr_modelosbrinde", 0)
        tabelas_SELECT_inserircampos(wcampos, "pr_modelosbrinde", "pr_modelosbrinde.*")
        ' The joined columns add the model description plus brand, gender and category names; the
        ' delete prompt reads the "descricao" column.
        tabelas_SELECT_inserircampos(wcampos, "pr_modelosbrinde", "modelo.descricao")
        tabelas_SELECT_inserircampos(wcampos, "pr_modelosbrinde", "marca.descricao as marca")
        tabelas_SELECT_inserircampos(wcampos, "pr_modelosbrinde", "genero.descricao as genero")
        tabelas_SELECT_inserircampos(wcampos, "pr_modelosbrinde", "categoria.descricao as categoria")
        tabelas_SELECT_inserirjoin(wjoin, "pr_modelosbrinde", "inner join modelo on pr_modelosbrinde.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "pr_modelosbrinde", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "pr_modelosbrinde", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "pr_modelosbrinde", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Both queries keep only rows whose cod_cabec equals the current promotion header.
        tabelas_SELECT_inserirwhere(wwhere, "pr_modelosbrinde", "cod_cabec", "Int", stPromocao.codcabec, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(word, "pr_modelosbrinde", "codigo")
        'fim da tabela PR_MODELOSBRINDE

        'tabela pr_lojasbrinde
        tabelas_SELECT_inserirtabela(wtabelas, "pr_lojasbrinde", "pr_lojasbrinde", 0)
        tabelas_SELECT_inserircampos(wcampos, "pr_lojasbrinde", "*")
        tabelas_SELECT_inserirwhere(wwhere, "pr_lojasbrinde", "cod_cabec", "Int", stPromocao.codcabec, Today, "", 0, False, "=")
        'fim tbl pr_lojasbrinde

        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly. Any other value uses the SOAP client
            ' returned by Rotinas.criar_obj_web(0). Saving follows the same split.
            If wc_tipoacesso = "D" Then
                dsPromo = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, word, wgroup)
            Else
                Dim xWSLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xWSLordaNor = Rotinas.criar_obj_web(0)
                dsPromo = xWSLordaNor.select_tabelas_padrao(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, word, wgroup)
            End If
            fechar_aguardando()

            ' A DataSet with no tables counts as a server failure.
            If dsPromo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The model grid binding must follow the new DataSet, because dsPromo was replaced.
            PrmodelosbrindeBindingSource.DataSource = dsPromo.Tables("pr_modelosbrinde")
        Catch ex As Exception
            ' The waiting indicator is closed before the error shows, so it does not stay open
            ' over the message.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Ticks each checklist store whose code appears in pr_lojasbrinde, stopping the inner search
    ''' at the first match. It then picks the store option. Example: stores 1, 2 and 3 with stores 1
    ''' and 3 saved leave store 2 unchecked, giving "E" with the grid enabled; if all three were
    ''' saved, the result is "T".
    ''' </summary>
    Public Function marcar_lojas() As Boolean
        Dim wdr As DataRow

        For c = 0 To dsPromo.Tables("pr_lojasbrinde").Rows.Count - 1
            wdr = dsPromo.Tables("pr_lojasbrinde").Rows(c)

            For X = 0 To DsBancas.escolhe_loja.Rows.Count - 1
                If wdr.Item("cod_loja") = DsBancas.escolhe_loja.Rows(X).Item("codigo") Then
                    DsBancas.escolhe_loja.Rows(X).Item("marcar") = True
                    Exit For
                End If
            Next

            wdr = Nothing
        Next

        Dim wl_marcar_todas As Boolean = False
        For X = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            ' wl_marcar_todas becomes True as soon as any store is still unchecked.
            If DsBancas.escolhe_loja.Rows(X).Item("marcar") = False Then
                wl_marcar_todas = True
                Exit For
            End If
        Next

        If wl_marcar_todas = True Then
            optLoja.EditValue = "E"
            GridControl2.Enabled = True
            fraMarca.Enabled = True
        Else
            optLoja.EditValue = "T"
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If

        Return True
    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' "T" means all stores, so individual marking is disabled; any other value lets the user
        ' tick stores.
        If optLoja.EditValue = "T" Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        Else
            GridControl2.Enabled = True
            fraMarca.Enabled = True
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits a pending grid cell edit, so validation and packing see the last typed price.
        PrmodelosbrindeBindingSource.EndEdit()

        If consiste_descontos() = False Then
            Return
        End If

        If confirma("Salvar", "Confirma lista de modelos ?") = False Then
            Return
        End If

        Dim tbModelos As New DataTable("modelos")
        tbModelos.Columns.Add("cod_modelo", GetType(Integer))
        tbModelos.Columns.Add("precopadrao", GetType(Single))
        tbModelos.Columns.Add("desconto_v", GetType(Single))
        tbModelos.Columns.Add("precoliquido", GetType(Single))

        For c = 0 To dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1
            With dsPromo.Tables("pr_modelosbrinde").Rows(c)
                tbModelos.Rows.Add()
                tbModelos.Rows(c)("cod_modelo") = .Item("cod_modelo")
                tbModelos.Rows(c)("precopadrao") = .Item("precopadrao")
                ' The discount is the standard price minus the net price, rounded to two places;
                ' for example 100.00 and 79.90 give 20.10.
                tbModelos.Rows(c)("desconto_v") = Math.Round(.Item("precopadrao") - .Item("precoliquido"), 2)
                tbModelos.Rows(c)("precoliquido") = .Item("precoliquido")
            End With
        Next
        tbModelos.AcceptChanges()

        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("cod_loja", GetType(Integer))

        For c = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            With DsBancas.escolhe_loja.Rows(c)
                ' With "T", every store is sent regardless of its mark; otherwise only ticked
                ' stores are sent, and consiste_descontos has already required at least one.
                If optLoja.EditValue = "T" Then
                    tbLojas.Rows.Add()
                    tbLojas.Rows(tbLojas.Rows.Count - 1)("cod_loja") = .Item("codigo")
                Else
                    If .Item("marcar") = True Then
                        tbLojas.Rows.Add()
                        tbLojas.Rows(tbLojas.Rows.Count - 1)("cod_loja") = .Item("codigo")
                    End If
                End If
            End With
        Next
        tbLojas.AcceptChanges()

        Dim wl_ok As Boolean = True
        ' Connection exceptions are caught and only clear wl_ok, so the user sees a generic
        ' message rather than the exception text.
        Dim dsRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dsRetorno = WebServiceLocal.frmPR_SalvarTipo2Brinde(wn_wregcliente, stPromocao.codcabec, tbModelos, tbLojas)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim xWSLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xWSLordaNor = Rotinas.criar_obj_web(0)
                dsRetorno = xWSLordaNor.frmPR_SalvarTipo2Brinde(wn_wregcliente, stPromocao.codcabec, tbModelos, tbLojas)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The server answers with a row whose "vf" flag reports success; when it is False, its
        ' "mensagem" is shown and the form stays open.
        If dsRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dsRetorno.Rows(0).Item("mensagem"))
            Return
        End If

        ' wl_confirma tells the caller that a save went through.
        wl_confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Requires at least one model, and at least one ticked store when option "E" is chosen. It
    ''' rejects any net price above the standard price, and asks for confirmation when any model has
    ''' no discount. The loop exits at the first over-priced row.
    ''' </summary>
    Public Function consiste_descontos() As Boolean
        Dim wlOK As Boolean = True
        Dim c As Int32

        Dim wl_tudo_zerado As Boolean = False

        If dsPromo.Tables("pr_modelosbrinde").Rows.Count = 0 Then
            mensagem("Atenção!", "Informe pelo menos um modelo para salvar a promoção.")
            Return False
        End If

        If optLoja.EditValue = "E" Then
            If tem_loja_marcada() = False Then
                mensagem("Atenção!", "Selecione as lojas que irão participar da promoção.")
                Return False
            End If
        End If

        With dsPromo.Tables("pr_modelosbrinde")
            For c = 0 To .Rows.Count - 1
                With .Rows(c)
                    If .Item("precoliquido") > .Item("precopadrao") Then
                        mensagem("Atenção!", "Existem produtos com valor maior que o Preço Padrão!")
                        wlOK = False
                        Exit For
                    End If
                    ' Equal prices mean a zero discount; a single such row is enough to trigger
                    ' the question.
                    If .Item("precoliquido") = .Item("precopadrao") Then
                        wl_tudo_zerado = True
                    End If
                End With
            Next
        End With

        If wl_tudo_zerado = True Then
            If confirma("Atenção!", "Exitem produtos sem nenhum desconto. Deseja continuar ?") = False Then
                wlOK = False
            End If
        End If

        Return wlOK
    End Function

    ''' <summary>
    ''' Returns True on the first ticked store, and False for an empty checklist.
    ''' </summary>
    Public Function tem_loja_marcada() As Boolean
        tem_loja_marcada = False

        For c = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            If DsBancas.escolhe_loja.Rows(c).Item("marcar") = True Then
                tem_loja_marcada = True
                Exit For
            End If
        Next
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The shared stPromocao fields are set before the modal picker opens, so they are in place
        ' while it runs.
        stPromocao.promobrinde = True
        stPromocao.nomeform = Me.Name
        frmPR_ModelosEstoque.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Return
        End If

        ' The row index from wn_linhadev is applied directly to the table's Rows collection.
        If confirma("Excluir", "Pode excluir " & dsPromo.Tables("pr_modelosbrinde").Rows(wn_linhadev(GridView1)).Item("descricao") & " ?") = False Then
            Return
        End If

        dsPromo.Tables("pr_modelosbrinde").Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges removes the deleted row at once, so later index-based loops such as the
        ' save packing never reach a row in Deleted state.
        dsPromo.Tables("pr_modelosbrinde").AcceptChanges()
    End Sub

    Private Sub cmdMarca_Click(sender As Object, e As EventArgs) Handles cmdMarca.Click
        marca_desmarca_lojas(1)
    End Sub

    Private Sub cmdDesmarca_Click(sender As Object, e As EventArgs) Handles cmdDesmarca.Click
        marca_desmarca_lojas(0)
    End Sub


    ''' <summary>
    ''' Sets the same mark on every store in the checklist and then accepts the changes.
    ''' </summary>
    Public Function marca_desmarca_lojas(ByVal wl_marca As Boolean) As Boolean
        For x = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            With DsBancas.escolhe_loja.Rows(x)
                .Item("marcar") = wl_marca
            End With
        Next
        DsBancas.escolhe_loja.AcceptChanges()

        Return True
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title uses the description of the promotion selected in frmPR_Brinde's grid.
        botao_imprimir(GridControl1, GridView1, "Promoção: " & frmPR_Brinde.tbPromocoes.Rows(wn_linhadev(frmPR_Brinde.GridView1)).Item("descricao"), 0)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' View-only mode has nothing to lose, so it closes without asking.
        If stPromocao.sovisualizar Then
            Me.Dispose()
        Else
            If confirma("Sair", "Deseja sair sem salvar ?") = True Then
                Me.Dispose()
            Else
                Return
            End If
        End If
    End Sub
End Class
