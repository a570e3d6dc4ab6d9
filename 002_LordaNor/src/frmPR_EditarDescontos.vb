''' <summary>
''' Edits the ordered list of brand and category discount lines for one promotion, along with the
''' stores it applies to. On load, carrega_dataset fills dsPromo with the promotion's pr_itens and
''' pr_lojas rows and the marca and categoria lookup tables. carrega_lojas then rebuilds
''' DsBancas.escolhe_loja from frmPR_MarcaCategoria.tbLoja, and marcar_lojas ticks the stores
''' already saved. The nav links add, edit, delete and reorder pr_itens rows, treating ordem as a
''' sequence from 1 to the row count. Saving copies the lines and the chosen stores into new tables
''' and sends them with stPromocao.codcabec; on success it sets wl_confirma and disposes the form.
''' </summary>
Public Class frmPR_EditarDescontos
    ''' <summary>
    ''' carrega_dataset replaces this DataSet as a whole; the binding sources and every handler look
    ''' up its tables by name (pr_itens, pr_lojas, marca, categoria).
    ''' </summary>
    Public dsPromo As New DataSet
    ''' <summary>
    ''' Stays True when the promotion has no discount lines yet and is set to False when it has
    ''' some.
    ''' </summary>
    Dim wl_iniciando As Boolean
    Private Sub frmPR_EditarDescontos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_iniciando = True
        ' If loading fails, the form is disposed straight away.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            ' A promotion with no lines is handled as a new one: every store starts ticked, the
            ' option is "T", and the store grid and mark buttons are disabled. Otherwise every
            ' store starts unticked, and marcar_lojas ticks the saved stores and picks the option.
            If dsPromo.Tables("pr_itens").Rows.Count = 0 Then
                carrega_lojas(True)
                optLoja.EditValue = "T"
                GridControl2.Enabled = False
                fraMarca.Enabled = False
            Else
                wl_iniciando = False
                carrega_lojas(False)
                marcar_lojas()
            End If
        End If

        ' In view-only mode every editing link and the store option are hidden, and the store grid
        ' and buttons are disabled whichever branch ran above.
        navSalvar.Visible = (Not stPromocao.sovisualizar)
        navIncluir.Visible = (Not stPromocao.sovisualizar)
        navEditar.Visible = (Not stPromocao.sovisualizar)
        navExcluir.Visible = (Not stPromocao.sovisualizar)
        navSubir.Visible = (Not stPromocao.sovisualizar)
        navDescer.Visible = (Not stPromocao.sovisualizar)

        optLoja.Visible = (Not stPromocao.sovisualizar)

        If stPromocao.sovisualizar Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds one escolhe_loja row for each tbLoja row, in the same order, with marcar set to
    ''' wl_marcar. Rows are written by index ln, which lines up because the table was just cleared.
    ''' The binding source points at tbLoja itself, so escolhe_loja holds only the codigo and the
    ''' tick.
    ''' </summary>
    Public Function carrega_lojas(wl_marcar As Boolean)
        DsBancas.escolhe_loja.Rows.Clear()
        Dim ln As Integer
        For ln = 0 To frmPR_MarcaCategoria.tbLoja.Rows.Count - 1
            Dim dr As DataRow = frmPR_MarcaCategoria.tbLoja.Rows(ln)
            DsBancas.escolhe_loja.Rows.Add()
            DsBancas.escolhe_loja.Rows(ln).Item("marcar") = wl_marcar
            DsBancas.escolhe_loja.Rows(ln).Item("codigo") = dr.Item("codigo")
            dr = Nothing
        Next
        LojaresumoBindingSource.DataSource = frmPR_MarcaCategoria.tbLoja
        Return True
    End Function

    ''' <summary>
    ''' Queues four requests in tbTabelasItens and runs them in a single call. The pr_itens and
    ''' pr_lojas requests each get cod_cabec with stPromocao.codcabec; marca and categoria ask for
    ''' the codigo and descricao columns. Returns False after showing an error when the call throws
    ''' or returns no tables. On success the three binding sources are pointed at the new tables.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        dsPromo.Tables.Clear()

        Dim tbTabelasItens As dsApoio.TabelasSelectDataTable
        tbTabelasItens = New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbTabelasItens, "pr_itens", "pr_itens", "*", "cod_cabec", stPromocao.codcabec, "", 0, "ordem", "", "")
        inserir_pedido_select(tbTabelasItens, "pr_lojas", "pr_lojas", "*", "cod_cabec", stPromocao.codcabec, "", 0, "", "", "")

        inserir_pedido_select(tbTabelasItens, "marca", "marca", "codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbTabelasItens, "categoria", "categoria", "codigo,descricao", "", 0, "", 0, "descricao", "", "")

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", carrega_lista_tabelas is called directly. Otherwise the
            ' same method runs on the web service client returned by criar_obj_web(0), which
            ' replaces the client created on the line before.
            If wc_tipoacesso = "D" Then
                dsPromo = carrega_lista_tabelas(wn_wregcliente, tbTabelasItens)
            Else
                Dim s As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                s = criar_obj_web(0)
                dsPromo = s.carrega_lista_tabelas(wn_wregcliente, tbTabelasItens)
            End If
            fechar_aguardando()
            If dsPromo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PritensBindingSource.DataSource = dsPromo.Tables("pr_itens")
            MarcaBindingSource.DataSource = dsPromo.Tables("marca")
            CategoriaBindingSource.DataSource = dsPromo.Tables("categoria")

        Catch ex As Exception
            ' The wait indicator is closed on the exception path as well as after a normal return.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True


    End Function

    ''' <summary>
    ''' For each saved pr_lojas row, ticks the first escolhe_loja row whose codigo equals cod_loja;
    ''' codes with no match are skipped. It only sets ticks, so the stores must have been loaded
    ''' unticked. Example: stores 1, 2, 3 with pr_lojas holding 1 and 3 leave store 2 unticked, so
    ''' the option becomes "E" with the grid enabled. If all three were saved, the option becomes
    ''' "T".
    ''' </summary>
    Public Function marcar_lojas() As Boolean
        Dim i As Integer
        Dim j As Integer
        'marca com base nas lojas cadastradas na promocao
        For i = 0 To dsPromo.Tables("pr_lojas").Rows.Count - 1
            Dim drl As DataRow
            drl = dsPromo.Tables("pr_lojas").Rows(i)
            For j = 0 To DsBancas.escolhe_loja.Rows.Count - 1
                If drl.Item("cod_loja") = DsBancas.escolhe_loja.Rows(j).Item("codigo") Then
                    DsBancas.escolhe_loja.Rows(j).Item("marcar") = True
                    Exit For
                End If
            Next
            drl = Nothing
        Next

        'verifica se ha uma a desmarcada
        Dim wl_todas As Boolean = False
        ' wl_todas turns True at the first unticked store, meaning not every store takes part.
        For j = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            If DsBancas.escolhe_loja.Rows(j).Item("marcar") = False Then
                wl_todas = True
                Exit For
            End If
        Next

        'se há alguma desmarcada, mostra escolhe lojas
        If wl_todas Then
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
        ' Only "T" locks the store grid and mark buttons; any other value unlocks them. The
        ' existing ticks are left as they are either way.
        If optLoja.EditValue = "T" Then
            GridControl2.Enabled = False
            fraMarca.Enabled = False
        Else
            GridControl2.Enabled = True
            fraMarca.Enabled = True
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Saving needs at least one discount line and, under "E", at least one ticked store. Both
        ' checks run before the confirmation prompt.
        If dsPromo.Tables("pr_itens").Rows.Count = 0 Then
            mensagem("Atenção!", "Informe pelo menos uma linha de descontos para salvar a promoção.")
            Exit Sub
        End If

        'pega marcas
        If optLoja.EditValue = "E" Then
            If Not tem_loja_marcada() Then
                mensagem("Atenção!", "Selecione as lojas que irão participar da promoção.")
                Exit Sub
            End If
        End If

        If Not confirma("Salvar", "Confirma descontos ?") Then
            Exit Sub
        End If


        ' Copies the lines into a fresh table with typed columns. New rows are addressed by i,
        ' which lines up because tbItens starts empty.
        Dim tbItens As DataTable
        tbItens = New DataTable("itens")
        tbItens.Columns.Add("cod_marca", GetType(Integer))
        tbItens.Columns.Add("cod_categoria", GetType(Integer))
        tbItens.Columns.Add("desconto", GetType(Single))
        tbItens.Columns.Add("ordem", GetType(Integer))


        Dim i As Integer
        For i = 0 To dsPromo.Tables("pr_itens").Rows.Count - 1
            Dim dr As DataRow
            dr = dsPromo.Tables("pr_itens").Rows(i)
            tbItens.Rows.Add()
            tbItens.Rows(i).Item("cod_marca") = dr.Item("cod_marca")
            tbItens.Rows(i).Item("cod_categoria") = dr.Item("cod_categoria")
            tbItens.Rows(i).Item("desconto") = dr.Item("desconto")
            tbItens.Rows(i).Item("ordem") = dr.Item("ordem")
            dr = Nothing
        Next
        tbItens.AcceptChanges()

        ''salva lojas
        Dim tbLojas As DataTable
        tbLojas = New DataTable("lojas")
        tbLojas.Columns.Add("cod_loja", GetType(Integer))
        ' Under "T" every store in escolhe_loja is sent whatever its tick; under "E" only ticked
        ' ones are sent. Example: stores 1, 2, 3 with only 2 ticked send 1, 2, 3 under "T" and
        ' just 2 under "E".
        For i = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            Dim drm As DataRow = DsBancas.escolhe_loja.Rows(i)
            If optLoja.EditValue = "T" Then
                tbLojas.Rows.Add()
                tbLojas.Rows(tbLojas.Rows.Count - 1).Item("cod_loja") = drm.Item("codigo")
            Else
                If drm.Item("marcar") = True Then
                    tbLojas.Rows.Add()
                    tbLojas.Rows(tbLojas.Rows.Count - 1).Item("cod_loja") = drm.Item("codigo")
                End If
            End If
            drm = Nothing
        Next
        tbLojas.AcceptChanges()

        ' An exception on either path only clears wl_executou_lista, so a local failure shows the
        ' same connection message as a web one.
        Dim wl_executou_lista As Boolean = True
        Dim dsObjRet As New DataTable
        ''chama gravar dados
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                dsObjRet = frmPR_SalvarTipo1(wn_wregcliente, stPromocao.codcabec, tbItens, tbLojas)
            Catch ex As Exception
                wl_executou_lista = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim s As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                s = criar_obj_web(0)
                dsObjRet = s.frmPR_SalvarTipo1(wn_wregcliente, stPromocao.codcabec, tbItens, tbLojas)
            Catch ex As Exception
                wl_executou_lista = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_executou_lista Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the returned table holds vf and mensagem. When vf is False the message
        ' is shown and the form stays open, keeping the user's edits.
        If dsObjRet.Rows(0).Item("vf") = False Then
            erro_comum(dsObjRet.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Set only after the save succeeds, just before the form is disposed.
        wl_confirma = True

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True at the first ticked store, and False when none is ticked or the table is empty.
    ''' </summary>
    Function tem_loja_marcada() As Boolean
        tem_loja_marcada = False
        Dim i As Integer
        For i = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            If DsBancas.escolhe_loja.Rows(i).Item("marcar") = True Then
                tem_loja_marcada = True
                Exit For
            End If
        Next
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' stPromocao.operacao is set to "I" before the maintenance dialog opens. Editing first
        ' checks the selection with linha_valida and then sets "A".
        stPromocao.operacao = "I"
        frmPR_EditarDescontosManutencao.ShowDialog()
    End Sub

    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        stPromocao.operacao = "A"
        frmPR_EditarDescontosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir linha selecionada ?") Then
            Exit Sub
        End If

        ' The deleted row's ordem is read before Delete. After AcceptChanges removes the row, each
        ' later line moves up by one so the sequence stays unbroken. Example: deleting ordem 2
        ' from 1, 2, 3, 4 leaves 1, 2, 3.
        Dim wn_ordemlinha As Integer = dsPromo.Tables("pr_itens").Rows(wn_linhadev(GridView1)).Item("ordem")

        dsPromo.Tables("pr_itens").Rows(wn_linhadev(GridView1)).Delete()
        dsPromo.Tables("pr_itens").AcceptChanges()

        'reordena
        Dim i As Integer
        For i = 0 To dsPromo.Tables("pr_itens").Rows.Count - 1
            Dim dr As DataRow = dsPromo.Tables("pr_itens").Rows(i)
            If dr.Item("ordem") > wn_ordemlinha Then
                dr.Item("ordem") = dr.Item("ordem") - 1
            End If
            dr = Nothing
        Next
        dsPromo.Tables("pr_itens").AcceptChanges()

    End Sub

    Private Sub navSubir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSubir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Moving a line is refused while the grid has any active filter.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim dr As DataRow
        dr = dsPromo.Tables("pr_itens").Rows(wn_linhadev(GridView1))
        ' ordem 1 is the top line, so nothing moves. Otherwise the line swaps its ordem with the
        ' line numbered one less.
        If dr.Item("ordem") = 1 Then
            Exit Sub
        End If
        'limite
        troca_ordem(dr.Item("ordem"), dr.Item("ordem") - 1)
        dr = Nothing

    End Sub

    Private Sub navDescer_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDescer.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim dr As DataRow
        dr = dsPromo.Tables("pr_itens").Rows(wn_linhadev(GridView1))
        ' A line whose ordem equals the row count is the last one, so there is nothing below to
        ' swap with.
        If dr.Item("ordem") = dsPromo.Tables("pr_itens").Rows.Count Then
            Exit Sub
        End If
        'limite
        troca_ordem(dr.Item("ordem"), dr.Item("ordem") + 1)
        dr = Nothing

    End Sub

    ''' <summary>
    ''' Finds the row index holding wn_de and the one holding wn_para, then swaps their ordem
    ''' values; the rows themselves stay where they are. Example: ordem 3 at index 0 and ordem 2 at
    ''' index 4 with troca_ordem(3, 2) leave index 0 with 2 and index 4 with 3.
    ''' </summary>
    Function troca_ordem(wn_de As Integer, wn_para As Integer) As Boolean
        Dim i As Integer
        Dim ln_de As Integer
        Dim ln_para As Integer

        For i = 0 To dsPromo.Tables("pr_itens").Rows.Count - 1
            Dim dr As DataRow = dsPromo.Tables("pr_itens").Rows(i)
            If dr.Item("ordem") = wn_de Then
                ln_de = i
            End If
            If dr.Item("ordem") = wn_para Then
                ln_para = i
            End If
            dr = Nothing
        Next
        dsPromo.Tables("pr_itens").Rows(ln_de).Item("ordem") = wn_para
        dsPromo.Tables("pr_itens").Rows(ln_para).Item("ordem") = wn_de
        dsPromo.Tables("pr_itens").AcceptChanges()
        Return True

    End Function

    Private Sub cmdMarca_Click(sender As Object, e As EventArgs) Handles cmdMarca.Click
        marca_desmarca_lojas(True)
    End Sub

    Private Sub cmdDesmarca_Click(sender As Object, e As EventArgs) Handles cmdDesmarca.Click
        marca_desmarca_lojas(False)
    End Sub

    ''' <summary>
    ''' Sets every store's tick to wl_marca; the mark and unmark buttons call it with True and
    ''' False.
    ''' </summary>
    Function marca_desmarca_lojas(wl_marca As Boolean) As Boolean
        Dim i As Integer
        For i = 0 To DsBancas.escolhe_loja.Rows.Count - 1
            Dim dr As DataRow = DsBancas.escolhe_loja.Rows(i)
            dr.Item("marcar") = wl_marca
            dr = Nothing
        Next
        DsBancas.escolhe_loja.AcceptChanges()
        Return True
    End Function


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title takes descricao from the promotion row currently selected in
        ' frmPR_MarcaCategoria.GridView1.
        botao_imprimir(GridControl1, GridView1, "Promoção: " & frmPR_MarcaCategoria.tbPromocoes.Rows(wn_linhadev(frmPR_MarcaCategoria.GridView1)).Item("descricao"), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' View-only mode closes without asking. Otherwise the user must confirm leaving, and
        ' nothing is saved.
        If stPromocao.sovisualizar Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

End Class
