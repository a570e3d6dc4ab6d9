''' <summary>
''' Lists the venda_financeiro entries of one store and one day whose cod_statusconcilia is 1 and
''' lets the user correct an entry's payment form or merge several entries into one. Form load first
''' fills dsTabelas with lookup tables and binds them, and the search button then fills
''' tbLancamento, which feeds the grid. Each server call goes to WebServiceLocal when wc_tipoacesso
''' is "D" and otherwise to a SOAP client built by criar_obj_web(0). Corrections and merges are sent
''' to the server first. The grid row is edited locally only after the reply's first row has a true
''' "vf", so no reload is needed.
''' </summary>
Public Class frmCO_NaoConciliados
    Public dsTabelas As DataSet = New DataSet

    Private Sub frmCO_NaoConciliados_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)

        ' When the lookup load fails, the form is disposed and the sub exits, so the lines below
        ' never read a loja table that was not loaded.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        dtInicio.DateTime = Today
        ' Defaults the store picker to the first loja row, which is the lowest codigo because the
        ' request orders by codigo.
        cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")

    End Sub

    ''' <summary>
    ''' Queues one request per lookup table in a TabelasSelectDataTable and fetches them all in a
    ''' single server call. Each returned table is bound to its BindingSource by table name. It
    ''' returns False after showing the error, both when no tables come back and when the call
    ''' throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim ds As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(ds, "usuario", "usuario", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ds, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ds, "venda_pagto", "venda_pagto", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ds, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ds, "venda_tipo", "venda_tipo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ds, "venda_movimento", "venda_movimento", "*", "", 0, "", 0, "codigo", "", "")

        ' Drops any tables from an earlier load, so only what this call returns is bound.
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, ds)
            Else
                Dim c_WebLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                c_WebLordaNor = criar_obj_web(0)
                dsTabelas = c_WebLordaNor.carrega_lista_tabelas(wn_wregcliente, ds)
            End If
            fechar_aguardando()
            ' An empty DataSet is treated as a failed load, even if no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("loja")

            VendapagtogrupoBindingSource.DataSource = dsTabelas.Tables("venda_pagtogrupo")
            VendapagtoBindingSource.DataSource = dsTabelas.Tables("venda_pagto")

            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")
            VendamovimentoBindingSource.DataSource = dsTabelas.Tables("venda_movimento")


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads cod_tipo and cod_origem from the current grid row and loads every venda_financeiro row
    ''' with the same pair into tbFinanceiroVenda. Each row is joined to its payment form and group
    ''' descriptions. corrigir_forma calls this before summing the commission-paying value of a
    ''' sale, so the current grid row must still be the one being corrected.
    ''' </summary>
    Public Function carrega_financeiro_venda() As Boolean
        Dim i As Integer = 0
        Dim cod_origem As Integer = 0

        With tbLancamento.Rows(wn_linhadev(GridView1))
            i = .Item("cod_tipo")
            cod_origem = .Item("cod_origem")
        End With

        Dim wtb_Tabelas As New DataTable("tabelas")
        Dim wtb_Campos As New DataTable("campos")
        Dim wtb_Joins As New DataTable("join")
        Dim wtb_Wheres As New DataTable("where")
        Dim wtb_Order As New DataTable("order")
        Dim wtb_Group As New DataTable("group")
        tabelas_SELECT_criar(wtb_Tabelas, wtb_Campos, wtb_Joins, wtb_Wheres, wtb_Order, wtb_Group)

        tabelas_SELECT_inserirtabela(wtb_Tabelas, "venda_financeiro", "venda_financeiro", 0)

        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_financeiro.*")

        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_pagtogrupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_pagto.descricao as pagto_descricao")

        ' Inner joins mean a financial row whose cod_pagto or payment group has no match is left
        ' out of the result.
        tabelas_SELECT_inserirjoin(wtb_Joins, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        tabelas_SELECT_inserirjoin(wtb_Joins, "venda_financeiro", "inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo")


        tabelas_SELECT_inserirwhere(wtb_Wheres, "venda_financeiro", "cod_origem", "Int", cod_origem, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wtb_Wheres, "venda_financeiro", "cod_tipo", "Int", i, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(wtb_Order, "venda_financeiro", "venda_pagtogrupo.descricao")
        tabelas_SELECT_inserirorder(wtb_Order, "venda_financeiro", "venda_pagto.descricao")

        ' Empties the old table before it is replaced by the server result; if the call throws,
        ' the field keeps the emptied table.
        tbFinanceiroVenda.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFinanceiroVenda = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtb_Tabelas, wtb_Campos, wtb_Wheres, wtb_Joins, wtb_Order, wtb_Group)
            Else
                Dim wbj_WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbj_WebService = criar_obj_web(0)
                tbFinanceiroVenda = wbj_WebService.select_tabelas_padrao_unica(wn_wregcliente, wtb_Tabelas, wtb_Campos, wtb_Wheres, wtb_Joins, wtb_Order, wtb_Group)
            End If
            fechar_aguardando()
            ' An empty result counts as failure, because a row taken from the grid should always
            ' find at least itself here.
            If tb_Vazia(tbFinanceiroVenda) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Reloads the list, then collapses every grid group so the refreshed data opens folded.
        carrega_lancamentos()
        GridView1.CollapseAllGroups()
    End Sub

    ''' <summary>
    ''' Rows shown in GridView1; the grid handlers index it with grid row positions, so it must stay
    ''' the table bound to NaoconciliadosBindingSource.
    ''' </summary>
    Private tbLancamento As New DataTable
    ''' <summary>
    ''' Every financial row sharing the corrected entry's origin and type, filled by
    ''' carrega_financeiro_venda and read only by corrigir_forma.
    ''' </summary>
    Private tbFinanceiroVenda As New DataTable

    ''' <summary>
    ''' Builds a single-table select over venda_financeiro for the chosen date and store, filtered
    ''' on cod_statusconcilia = 1 and ordered by cod_pagto. It adds the payment group and the order
    ''' number (pedido) so the grid can group and show them. Because the old table is cleared first,
    ''' the grid shows no rows when the load fails.
    ''' </summary>
    Public Function carrega_lancamentos() As Boolean

        Dim wdt_periodo As Date
        wdt_periodo = dtInicio.DateTime


        ' The date goes through data_sem_hora before it becomes the "=" filter on
        ' venda_financeiro.data.
        wdt_periodo = data_sem_hora(wdt_periodo)


        Dim wtb_Tabelas As New DataTable("tabelas")
        Dim wtb_Campos As New DataTable("campos")
        Dim wtb_Joins As New DataTable("join")
        Dim wtb_Wheres As New DataTable("where")
        Dim wtb_Order As New DataTable("order")
        Dim wtb_Group As New DataTable("group")
        tabelas_SELECT_criar(wtb_Tabelas, wtb_Campos, wtb_Joins, wtb_Wheres, wtb_Order, wtb_Group)

        tabelas_SELECT_inserirtabela(wtb_Tabelas, "venda_financeiro", "venda_financeiro", 0)

        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_financeiro.*")
        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_pagto.cod_grupo")
        tabelas_SELECT_inserircampos(wtb_Campos, "venda_financeiro", "venda_cabec.pedido")

        tabelas_SELECT_inserirjoin(wtb_Joins, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        ' The left join matches venda_cabec only for cod_tipo 1 to 3, so pedido is null for the
        ' other entry types and those rows are still kept.
        tabelas_SELECT_inserirjoin(wtb_Joins, "venda_financeiro", "left join venda_cabec on (venda_financeiro.cod_origem=venda_cabec.codigo and venda_financeiro.cod_tipo<=3)")

        tabelas_SELECT_inserirwhere(wtb_Wheres, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdt_periodo, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wtb_Wheres, "venda_financeiro", "venda_financeiro.cod_loja", "Int", CInt(cmbLoja.EditValue), Today, "", 0, False, "=")

        tabelas_SELECT_inserirwhere(wtb_Wheres, "venda_financeiro", "cod_statusconcilia", "Int", 1, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(wtb_Order, "venda_financeiro", "venda_financeiro.cod_pagto")


        tbLancamento.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLancamento = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtb_Tabelas, wtb_Campos, wtb_Wheres, wtb_Joins, wtb_Order, wtb_Group)
            Else
                Dim wbj_WebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbj_WebService = criar_obj_web(0)
                tbLancamento = wbj_WebService.select_tabelas_padrao_unica(wn_wregcliente, wtb_Tabelas, wtb_Campos, wtb_Wheres, wtb_Joins, wtb_Order, wtb_Group)
            End If
            fechar_aguardando()
            If tb_Vazia(tbLancamento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rebinding is needed because the server returns a new DataTable object rather than
            ' refilling the old one.
            NaoconciliadosBindingSource.DataSource = tbLancamento

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    Private Sub navCorrigir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCorrigir.LinkClicked
        ' Stops when linha_valida rejects the current grid row, so the row index below is never
        ' used without a valid row.
        If linha_valida(GridView1) = False Then Exit Sub

        Dim wn_valor As Single
        With tbLancamento.Rows(wn_linhadev(GridView1))
            wn_valor = .Item("valor")
        End With
        ' The row is rewritten only after the server accepted the change. AcceptChanges then marks
        ' it unchanged, so the new form, group, installments and NSU are not held as pending
        ' edits. TEF is reset to 0.
        If corrigir_forma(wn_valor) = True Then
            With tbLancamento.Rows(wn_linhadev(GridView1))
                .Item("cod_pagto") = stEscolherForma.cod_forma
                .Item("cod_grupo") = stEscolherForma.cod_grupo
                .Item("parcelas") = stEscolherForma.parcelas
                .Item("NSU") = stEscolherForma.NSU
                .Item("TEF") = 0
                .AcceptChanges()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Resets the shared stEscolherForma fields and opens the payment form dialog with wn_valor as
    ''' the balance. On confirmation it sends the change to corrigir_pagamento_conciliacao. Any step
    ''' that fails or is cancelled returns False, and nothing is changed locally.
    ''' </summary>
    Public Function corrigir_forma(wn_valor As Single) As Boolean
        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"
        ' confirma starts False, so closing the dialog without confirming is read as a cancel at
        ' the check below.
        stEscolherForma.confirma = False
        stEscolherForma.nomeform = Me.Name

        stEscolherForma.valorsaldo = wn_valor
        stEscolherForma.mostrartroco = True
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""

        ' The dialog writes its result back into stEscolherForma (cod_forma, cod_grupo, parcelas,
        ' NSU, confirma), which is how the choice reaches this method.
        frmCO_EscolherFormaPagto.ShowDialog()

        If stEscolherForma.confirma = False Then Return False

        ' Only entries of cod_tipo 1 to 3 have their sibling rows loaded, because only they take
        ' part in the sale total below.
        If tbLancamento.Rows(wn_linhadev(GridView1)).Item("cod_tipo") <= 3 Then
            If carrega_financeiro_venda() = False Then Return False
        End If

        If confirma("Corrigir", "Confirma correção da Forma de Pagemento ?") = False Then Return False

        Dim wn_vendavalor As Single = 0
        Dim erro_com As Boolean = False
        If tbLancamento.Rows(wn_linhadev(GridView1)).Item("cod_tipo") <= 3 Then
            Dim wti As Integer
            Dim loja_com_comissao As String
            Dim wrow As DataRow
            loja_com_comissao = "S"
            ' Sums the sale rows whose payment form pays commission, using the newly chosen form
            ' for the row being corrected. For rows 50, 30 and 20, where the 30 row is the one
            ' corrected and its new form pays but the 20 row's form does not, the sum is 80 and
            ' erro_com becomes True.
            For wti = 0 To tbFinanceiroVenda.Rows.Count - 1
                wrow = tbFinanceiroVenda.Rows(wti)
                If wrow("codigo") = tbLancamento.Rows(wn_linhadev(GridView1))("codigo") Then
                    loja_com_comissao = find_dataset(dsTabelas.Tables("venda_pagto"), "codigo", "pagacomissao", stEscolherForma.cod_forma)
                Else
                    loja_com_comissao = find_dataset(dsTabelas.Tables("venda_pagto"), "codigo", "pagacomissao", CInt(wrow("cod_pagto")))
                End If
                If loja_com_comissao = "S" Then
                    wn_vendavalor += wrow("valor")
                Else
                    erro_com = True
                End If
            Next
            ' Rounds the Single sum to cents so float drift such as 79.99999 is sent as 80.00.
            wn_vendavalor = Math.Round(wn_vendavalor, 2)
        End If


        Dim wn_codigolancamento As Integer = 0
        Dim wn_codigovenda As Integer = 0

        With tbLancamento.Rows(wn_linhadev(GridView1))
            Dim wn_codigo As Integer = .Item("codigo")
            Dim wdt_data As Date = .Item("data")
            Dim wn_loja As Integer = .Item("cod_loja")
            Dim wn_codtipo As Integer = .Item("cod_tipo")
            ' cod_origem is sent as the launch code when cod_tipo is above 3 and as the sale code
            ' otherwise; the other code stays 0.
            If wn_codtipo > 3 Then
                wn_codigolancamento = .Item("cod_origem")
            Else
                wn_codigovenda = .Item("cod_origem")
            End If

            Dim status As Boolean
            status = True

            Dim tbRetorno As New DataTable

            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbRetorno = WebServiceLocal.corrigir_pagamento_conciliacao(wn_wregcliente, wn_codigo, wdt_data, wn_valor, wn_vendavalor, wn_loja,
                                                                                   stEscolherForma.cod_forma, stEscolherForma.parcelas, stEscolherForma.NSU, wn_codtipo,
                                                                                   wn_codigovenda, wn_codigolancamento, erro_com)
                Catch ex As Exception
                    status = False
                Finally
                    fechar_aguardando()
                End Try

            Else
                Try
                    exibir_aguardando()
                    Dim c_WebLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    c_WebLordaNor = criar_obj_web(0)
                    tbRetorno = c_WebLordaNor.corrigir_pagamento_conciliacao(wn_wregcliente, wn_codigo, wdt_data, wn_valor, wn_vendavalor, wn_loja,
                                                                                   stEscolherForma.cod_forma, stEscolherForma.parcelas, stEscolherForma.NSU, wn_codtipo,
                                                                                   wn_codigovenda, wn_codigolancamento, erro_com)
                Catch ex As Exception
                    status = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            ' status is False only when the call threw; a refusal by the server comes back in
            ' tbRetorno instead.
            If status = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
                Return False
            End If

            ' The server reports its outcome in the first row: "vf" False means refused, and
            ' "mensagem" holds the text that is shown.
            If tbRetorno.Rows(0)("vf") = False Then
                erro_comum(tbRetorno.Rows(0)("mensagem"))
                Return False
            End If

        End With
        Return True
    End Function

    ''' <summary>
    ''' Merges the selected grid rows into one entry. Every selected row must match the first
    ''' selected row's cod_pagto, its cod_movimento (a null counts as 0) and its NSU. The chosen
    ''' codigos and the rounded total are sent to agrupar_financeiro_conciliacao, and on success the
    ''' rows are rewritten locally.
    ''' </summary>
    Private Sub navAgrupar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAgrupar.LinkClicked

        Dim i As Integer

        Dim j As Integer
        Dim index_agrupar As Integer

        Dim wc_TEF As String = ""
        Dim wn_valortotal As Single = 0
        Dim wn_codigovenda As Integer = 0
        Dim wn_codigolancamento As Integer = 0
        Dim wn_codigoexibir As Integer = 0

        If GridView1.SelectedRowsCount < 2 Then
            mensagem("Atenção!", "Devem ser selecionados pelo menos 2 lançamentos.")
            Exit Sub
        End If

        Dim tbGrupo As New DataTable("codigos")
        tbGrupo.Columns.Add("codigo", GetType(System.Int32))

        With GridView1
            ' i is a grid row handle, so GetDataSourceRowIndex maps it back to the tbLancamento
            ' row even when the grid is sorted or grouped.
            For i = 0 To GridView1.DataRowCount - 1 Step 1
                If .IsRowSelected(i) = True Then
                    With tbLancamento.Rows(GridView1.GetDataSourceRowIndex(i))
                        ' index_agrupar still being 0 marks that no reference row has been taken
                        ' yet, so this row's values become the ones the others must match.
                        If index_agrupar = 0 Then
                            index_agrupar = .Item("cod_pagto")
                            wn_codigovenda = .Item("cod_tipo")
                            If IsDBNull(.Item("cod_movimento")) Then
                                wn_codigolancamento = 0
                            Else
                                wn_codigolancamento = .Item("cod_movimento")
                            End If
                            wc_TEF = .Item("NSU")
                        Else
                            Dim wn_codigomovtemp As Integer
                            If IsDBNull(.Item("cod_movimento")) Then
                                wn_codigomovtemp = 0
                            Else
                                wn_codigomovtemp = .Item("cod_movimento")
                            End If
                            ' A single mismatch cancels the whole merge before anything is sent to
                            ' the server.
                            If .Item("cod_pagto") <> index_agrupar Or wn_codigomovtemp <> wn_codigolancamento Or .Item("NSU") <> wc_TEF Then
                                mensagem("Atenção", "Lançamentos selecionados incompatíveis.")
                                Exit Sub

                            End If

                        End If
                        tbGrupo.Rows.Add()
                        tbGrupo.Rows(tbGrupo.Rows.Count - 1)("codigo") = .Item("codigo")
                        wn_valortotal += .Item("valor")
                        ' The first selected row's codigo is kept as the row that will carry the
                        ' merged total.
                        If wn_codigoexibir = 0 Then
                            wn_codigoexibir = .Item("codigo")
                        End If

                    End With

                End If

            Next
        End With
        ' Rounds the accumulated Single total to cents before it is shown for confirmation and
        ' sent to the server.
        wn_valortotal = Math.Round(wn_valortotal, 2)
        If confirma("Agrupar", "Confirma agrupamento de " & GridView1.SelectedRowsCount & " operações no valor total de R$ " & Format(wn_valortotal, "n2") & " ?") = False Then Exit Sub

        Dim status As Boolean
        status = True

        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.agrupar_financeiro_conciliacao(wn_wregcliente, wn_valortotal, tbGrupo)
            Catch ex As Exception
                status = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim c_WebLordaNor As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbRetorno = c_WebLordaNor.agrupar_financeiro_conciliacao(wn_wregcliente, wn_valortotal, tbGrupo)
            Catch ex As Exception
                status = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If status = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Exit Sub
        End If

        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Mirrors the server's merge in the grid. Every merged row gets cod_grupo and cod_pagto 1,
        ' the first selected row takes the full total with 1 installment, and the others drop to
        ' 0. For rows 10 (25.00) and 12 (15.50), row 10 becomes 40.50 and row 12 becomes 0.
        For i = 0 To tbLancamento.Rows.Count - 1 Step 1
            With tbLancamento.Rows(i)
                For j = 0 To tbGrupo.Rows.Count - 1 Step 1
                    If .Item("codigo") = tbGrupo.Rows(j)("codigo") Then
                        If .Item("codigo") = wn_codigoexibir Then
                            .Item("cod_grupo") = 1
                            .Item("cod_pagto") = 1
                            .Item("valor") = wn_valortotal
                            .Item("parcelas") = 1
                        Else
                            .Item("cod_grupo") = 1
                            .Item("cod_pagto") = 1
                            .Item("valor") = 0
                            .Item("parcelas") = 0
                        End If
                    End If
                Next
            End With
        Next
        ' Marks the rewritten rows as unchanged so they are not held as pending edits.
        tbLancamento.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without keeping its loaded tables.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid layout under this form's name, and load reapplies it through
        ' carregar_layout_grid.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
