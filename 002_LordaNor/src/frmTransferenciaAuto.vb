''' <summary>
''' Lists pending automatic stock transfers between stores and lets the user either generate them or
''' delete selected ones through the back-office service. On load, carrega_dataset describes a
''' SELECT over transferencia_auto and its product tables, fetches stores, users, parameters and
''' transfer lines, and binds them to the grid; a failed load closes the form. Both actions use the
''' same channel choice: WebServiceLocal when wc_tipoacesso is "D", otherwise a SOAP client from
''' criar_obj_web(0). The tipo_transferencia_auto parameter in tbParametros row 0 restricts the
''' query to the current user when it is 2 and is later sent to generation, so carrega_dataset must
''' have succeeded before the save handler runs.
''' </summary>
Public Class frmTransferenciaAuto
    ''' <summary>
    ''' Form-level tables filled by carrega_dataset and shared by the handlers; the save and delete
    ''' handlers read tbtransferencia_auto, and the save handler also reads row 0 of tbParametros.
    ''' </summary>
    Dim tbloja As New DataTable
    Dim tbusuario As New DataTable
    Dim tbtransferencia_auto As New DataTable
    Dim tbParametros As New DataTable


    Private Sub frmTransferenciaAuto_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The grid layout is restored before any data is bound, keyed by the form name, the same
        ' key used by the save-layout and delete-layout buttons.
        Call carregar_layout_grid(GridView1, Me.Name)

        ' On any load failure the form is disposed instead of being shown with empty or partial
        ' data.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Groups are expanded after binding so every transfer line is visible without opening each
        ' group by hand.
        GridView1.ExpandAllGroups()
    End Sub

    ''' <summary>
    ''' Returns True only after all four tables pass the tb_Vazia checks and are bound; exceptions
    ''' are caught, the wait indicator is closed, the message is shown through erro_comum and the
    ''' result is False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGrupo As New DataTable("group")
        ' The six tables describe one query (sources, columns, joins, filters, order, grouping)
        ' that the service runs; the tabelas_SELECT_* helpers below fill them, and tbWhere stays
        ' empty unless the parameter check adds the user filter.
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGrupo)

        tabelas_SELECT_inserirtabela(tbTabelas, "transferencia_auto", "transferencia_auto", 0)
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.codigo")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.dtemissao")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.cod_lojasaida")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.cod_lojaentrada")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.cod_usuario")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "modelo.descricao")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "tamanho.descricao as tamanho_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "transferencia_auto.qtde_original")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(tbCampos, "transferencia_auto", "grupo.descricao as grupo_descricao")
        ' Because all joins are inner, a transfer line appears only if its model, colour, brand,
        ' size and group all exist, plus a product matching both the model-colour and the size.
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join modelo on transferencia_auto.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join modelo_cor on transferencia_auto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join tamanho on transferencia_auto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join produto on transferencia_auto.cod_modelocor=produto.cod_modelocor and transferencia_auto.cod_tamanho=produto.cod_tamanho")
        tabelas_SELECT_inserirjoin(tbJoin, "transferencia_auto", "inner join grupo on modelo.cod_grupo=grupo.codigo")

        ' Ordering by origin store and then destination store keeps each store pair contiguous,
        ' which the header grouping in navSalvar_LinkClicked relies on; emission date orders lines
        ' within a pair.
        tabelas_SELECT_inserirorder(tbOrder, "transferencia_auto", "transferencia_auto.cod_lojasaida")
        tabelas_SELECT_inserirorder(tbOrder, "transferencia_auto", "transferencia_auto.cod_lojaentrada")
        tabelas_SELECT_inserirorder(tbOrder, "transferencia_auto", "transferencia_auto.dtemissao")

        ' The tables are emptied first so a reload starts clean; the service results below replace
        ' these objects.
        tbloja.Rows.Clear()
        tbusuario.Rows.Clear()
        tbtransferencia_auto.Rows.Clear()
        tbParametros.Rows.Clear()

        Try
            exibir_aguardando()

            ' Both branches do the same work in the same order; only the object that answers the
            ' calls differs.
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao", "codigo", "")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "tipo_transferencia_auto", "codigo", "")
                If tb_Vazia(tbParametros) = False Then
                    If tbParametros.Rows.Count <> 0 Then
                        ' Value 2 limits the list to transfers of the logged-in user through an
                        ' equality filter on cod_usuario; any other value lists the lines of all
                        ' users.
                        If tbParametros.Rows(0)("tipo_transferencia_auto") = 2 Then
                            tabelas_SELECT_inserirwhere(tbWhere, "transferencia_auto", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, False, "=")
                        End If
                        ' When the parameters table has no rows this query never runs, and
                        ' tbtransferencia_auto remains the table cleared above.
                        tbtransferencia_auto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGrupo)
                    End If
                End If
            Else
                Dim webi = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webi = criar_obj_web(0)

                tbloja = webi.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbusuario = webi.carrega_cadastro_padrao_campos(wn_wregcliente, "usuario", "codigo,descricao", "codigo", "")
                tbParametros = webi.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "tipo_transferencia_auto", "codigo", "")
                If tb_Vazia(tbParametros) = False Then
                    If tbParametros.Rows.Count <> 0 Then
                        If tbParametros.Rows(0)("tipo_transferencia_auto") = 2 Then
                            tabelas_SELECT_inserirwhere(tbWhere, "transferencia_auto", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, False, "=")
                        End If
                        tbtransferencia_auto = webi.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGrupo)
                    End If
                End If

            End If

            fechar_aguardando()

            If tb_Vazia(tbloja) = True Or tb_Vazia(tbusuario) = True Or tb_Vazia(tbParametros) = True Or tb_Vazia(tbtransferencia_auto) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ' Binding happens only after the emptiness checks, so the grid never shows a partly
            ' loaded set.
            LojaBindingSource.DataSource = tbloja
            TransferenciaautoBindingSource.DataSource = tbtransferencia_auto
            UsuarioBindingSource.DataSource = tbusuario
            carrega_dataset = True

        Catch er As Exception
            fechar_aguardando()
            erro_comum(er.Message)
            carrega_dataset = False
        End Try

    End Function

    ''' <summary>
    ''' Groups the loaded lines into one header per origin/destination store pair, merges the
    ''' quantities of repeated products within each header, and asks the service to create the
    ''' transfers.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If tbtransferencia_auto.Rows.Count = 0 Then
            Exit Sub
        End If

        If confirma("Gerar", "Pode gerar transferências?") = False Then Exit Sub

        ' tbcabec holds one row per store pair and tbitem holds its products; the sequential chave
        ' links each item to its header.
        Dim tbcabec = New DataTable("cabec")
        tbcabec.Columns.Add("chave", GetType(Integer))
        tbcabec.Columns.Add("cod_lojasaida", GetType(Integer))
        tbcabec.Columns.Add("cod_lojaentrada", GetType(Integer))
        tbcabec.Columns.Add("qtde_total", GetType(Integer))

        Dim tbitem = New DataTable("item")
        tbitem.Columns.Add("chave", GetType(Integer))
        tbitem.Columns.Add("cod_produto", GetType(Integer))
        tbitem.Columns.Add("qtde_original", GetType(Integer))

        Dim chave As Integer = 0, i As Integer, j As Integer, qtde_total As Integer = 0
        Dim pcab As Integer = 0, pite As Integer = 0
        Dim cod_lojasaida As Integer = 0, cod_lojaentrada As Integer = 0

        For i = 0 To tbtransferencia_auto.Rows.Count - 1
            With tbtransferencia_auto.Rows(i)
                ' A new header starts whenever the store pair differs from the previous row's
                ' pair. For example, rows (1→2, product A, 3), (1→2, product A, 2) and (1→3,
                ' product B, 5) give header chave 1 for stores 1→2 and header chave 2 for stores
                ' 1→3.
                If cod_lojasaida <> .Item("cod_lojasaida") Or cod_lojaentrada <> .Item("cod_lojaentrada") Then
                    chave = chave + 1
                    tbcabec.Rows.Add()
                    tbcabec.Rows(tbcabec.Rows.Count - 1).Item("chave") = chave
                    tbcabec.Rows(tbcabec.Rows.Count - 1).Item("cod_lojasaida") = .Item("cod_lojasaida")
                    tbcabec.Rows(tbcabec.Rows.Count - 1).Item("cod_lojaentrada") = .Item("cod_lojaentrada")
                    tbcabec.Rows(tbcabec.Rows.Count - 1).Item("qtde_total") = 0
                    cod_lojasaida = .Item("cod_lojasaida")
                    cod_lojaentrada = .Item("cod_lojaentrada")
                    pcab = tbcabec.Rows.Count - 1
                End If

                ' A linear search looks for the same product under the current chave, so repeats
                ' are summed instead of added as new items; in the example above, product A
                ' becomes a single item with quantity 5.
                pite = -1
                For j = 0 To tbitem.Rows.Count - 1
                    If tbitem.Rows(j).Item("chave") = chave And tbitem.Rows(j).Item("cod_produto") = .Item("cod_produto") Then
                        pite = j
                        Exit For
                    End If
                Next
                If pite = -1 Then
                    tbitem.Rows.Add()
                    tbitem.Rows(tbitem.Rows.Count - 1).Item("chave") = chave
                    tbitem.Rows(tbitem.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                    tbitem.Rows(tbitem.Rows.Count - 1).Item("qtde_original") = .Item("qtde_original")
                Else
                    tbitem.Rows(pite).Item("qtde_original") = tbitem.Rows(pite).Item("qtde_original") + .Item("qtde_original")
                End If

            End With
        Next

        ' Each header's qtde_total is the sum of its items' quantities, so both headers in the
        ' example get 5.
        For i = 0 To tbcabec.Rows.Count - 1
            With tbcabec.Rows(i)
                qtde_total = 0
                For j = 0 To tbitem.Rows.Count - 1
                    If .Item("chave") = tbitem.Rows(j).Item("chave") Then
                        qtde_total = qtde_total + tbitem.Rows(j).Item("qtde_original")
                    End If
                Next

                .Item("qtde_total") = qtde_total
            End With
        Next

        ' AcceptChanges leaves every built row Unchanged before both tables are sent to the
        ' service.
        tbcabec.AcceptChanges()
        tbitem.AcceptChanges()

        ' Row 0 exists here because transfer lines are loaded only when tbParametros has rows, and
        ' the method exits earlier when there are no lines.
        Dim formagerar As Integer = tbParametros.Rows(0)("tipo_transferencia_auto")
        ' vOK marks a failed call, shown as a connection message; a refusal from the service comes
        ' back in tbret instead.
        Dim vOK As Boolean = True

        Dim tbret = New DataTable
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbret = WebServiceLocal.frmTransferecnaiAuto_Gerar(wn_wregcliente, stUsuario.codigo, formagerar, tbcabec, tbitem)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim webi = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webi = criar_obj_web(0)
                tbret = webi.frmTransferecnaiAuto_Gerar(wn_wregcliente, stUsuario.codigo, formagerar, tbcabec, tbitem)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service replies with a row whose vf flag reports success and whose mensagem gives
        ' the reason on failure.
        If tbret.Rows(0)("vf") = False Then
            erro_comum(tbret.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' After success the local lines are dropped, so a second click stops at the empty-table
        ' check instead of generating the same transfers again.
        tbtransferencia_auto.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Sends the codigo of each selected grid row to the service for deletion and, once it
    ''' confirms, removes those rows from the local table.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub

        Dim qt As Integer = GridView1.SelectedRowsCount
        Dim msg As String
        If qt = 1 Then
            msg = "Pode excluir registro marcado?"
        Else
            msg = "Pode excluir " & qt & " registros marcados?"
        End If

        If confirma("Excluir", msg) = False Then Exit Sub

        Dim tbexcluir = New DataTable("excluir")
        tbexcluir.Columns.Add("codigo", GetType(Integer))

        Dim i As Integer, j As Integer, exclui As Boolean = False

        For i = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(i) Then
                ' GetDataSourceRowIndex maps the grid's row handle to the DataTable index; the two
                ' differ once the grid is grouped or sorted.
                With tbtransferencia_auto.Rows(GridView1.GetDataSourceRowIndex(i))
                    tbexcluir.Rows.Add()
                    tbexcluir.Rows(tbexcluir.Rows.Count - 1).Item("codigo") = .Item("codigo")
                End With
            End If
        Next

        Dim vOK As Boolean = True

        Dim tbret = New DataTable
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbret = WebServiceLocal.frmTransferenciaAuto_Excluir(wn_wregcliente, tbexcluir)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim webi = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webi = criar_obj_web(0)
                tbret = webi.frmTransferenciaAuto_Excluir(wn_wregcliente, tbexcluir)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbret.Rows(0)("vf") = False Then
            erro_comum(tbret.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Rows are removed locally only after the service reports success. The loop runs from the
        ' end so indices stay valid even when Delete removes a row at once; AcceptChanges then
        ' removes the rows that are only marked Deleted.
        For i = tbtransferencia_auto.Rows.Count - 1 To 0 Step -1
            With tbtransferencia_auto.Rows(i)
                exclui = False
                For j = 0 To tbexcluir.Rows.Count - 1
                    If .Item("codigo") = tbexcluir.Rows(j).Item("codigo") Then
                        exclui = True
                        Exit For
                    End If
                Next

                If exclui = True Then
                    .Delete()
                End If

            End With
        Next

        tbtransferencia_auto.AcceptChanges()

        ' The selection is cleared so the next deletion starts from a fresh choice.
        GridView1.ClearSelection()
        GridView1.Focus()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the current grid layout under the form name, which the load step reads back.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Removes the stored layout for this form, so the next load does not restore it.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
