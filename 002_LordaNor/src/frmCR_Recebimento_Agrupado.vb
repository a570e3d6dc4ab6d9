''' <summary>
''' A form that queries received purchase-order items, summed per receipt and brand, filtered by
''' brand, store and date range, and then lets the user print the grid, open receipt history or send
''' selected receipt keys to frmNFE_Nota. Load sets the filter defaults and calls carregar_dataset,
''' which fills the brand and store lookups; if that fails the form is disposed before any query can
''' run. SimpleButton5 describes a SELECT in six DataTables and sends them to the local or SOAP
''' service, chosen by wc_tipoacesso. The result is kept in tbRecebimento_agrupado, which every nav
''' handler reads by mapping the grid's row back to its data-source row. Results and selections are
''' passed to other forms through shared structures such as stRecebimento, stPedido and stPegaData.
''' </summary>
Public Class frmCR_Recebimento_Agrupado

    ''' <summary>
    ''' Brand lookup rows; its first row is also the default brand after loading.
    ''' </summary>
    Dim tbMarca As New DataTable
    ''' <summary>
    ''' Active store rows for the store lookup; also used to turn a stock-store code into its name
    ''' in the detail history.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    ''' <summary>
    ''' Result of the last grouped query; the grid is bound to it, so grid row handles must be
    ''' mapped back to its rows.
    ''' </summary>
    Dim tbRecebimento_agrupado As New DataTable

    ''' <summary>
    ''' Windows class style that disables the window's close button, so the form is left through
    ''' navSair or navSelecionar.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Radio value 1 turns a filter on and 2 turns it off. Defaults are: no brand filter and the
    ''' current month as the date range; the store filter depends on selection mode. The lookups are
    ''' filled before the store is preset, and row 0 of tbLoja_resumo exists because
    ''' carregar_dataset returns True only for non-empty tables.
    ''' </summary>
    Private Sub frmCR_Recebimento_Agrupado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)

        navSelecionar.Visible = stRecebimento.botao_selecionar

        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup3.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbRecebimento_agrupado.Rows.Clear()

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If stRecebimento.botao_selecionar = True Then
            RadioGroup2.EditValue = 1
            LookUpEdit2.Enabled = True
            ' In selection mode the store filter is forced on and preset to the issuer of the note
            ' being built.
            LookUpEdit2.EditValue = stNFE.codemissor

        Else
            RadioGroup2.EditValue = 2
            LookUpEdit2.Enabled = False
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")
        End If

    End Sub
    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick

        ' confirma is cleared first so that a cancelled dialog leaves the current dates unchanged.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance makes ShowDialog open a fresh form, so values from an
        ' earlier use are not shown again.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when both the brand and store tables came back non-empty. On False an
    ''' error has already been shown, and Load disposes the form.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbLoja_resumo.Rows.Clear()

        Try

            exibir_aguardando()
            ' "D" calls the in-process WebServiceLocal; any other value goes through the SOAP
            ' client built by criar_obj_web(0). The query below uses the same split.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)

                tbMarca = obj.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = obj.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)

            End If

            fechar_aguardando()
            If tb_Vazia(tbMarca) = True Or tb_Vazia(tbLoja_resumo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If

            MarcaBindingSource.DataSource = tbMarca
            LojaBindingSource.DataSource = tbLoja_resumo
            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try

    End Function

    ''' <summary>
    ''' Builds and runs the grouped receipt query. Defaults make a switched-off filter harmless:
    ''' brand and store 0 add no clause, and the 1980–2075 range lets every date through.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' With all three filters off the query would cover every receipt, so it is refused.
        If RadioGroup1.EditValue = 2 And RadioGroup2.EditValue = 2 And RadioGroup3.EditValue = 2 Then
            mensagem("Atenção!", "Selecione pelo menos um dos filtros para consulta.")
            Exit Sub
        End If

        Dim cod_marca As Integer = 0
        Dim cod_marcafinal As Integer = 99999
        Dim cod_loja As Integer = 0
        Dim periodo_inicio As Date = "01/01/1980"
        Dim periodo_final As Date = "01/01/2075"

        If RadioGroup1.EditValue = 1 Then
            ' Example: with the brand filter on and brand 7 chosen, cod_marca becomes 7 and a
            ' "modelo.cod_marca = 7" clause is added below.
            cod_marca = LookUpEdit1.EditValue
            cod_marcafinal = LookUpEdit1.EditValue
        End If

        If RadioGroup2.EditValue = 1 Then
            cod_loja = LookUpEdit2.EditValue
        End If

        If RadioGroup3.EditValue = 1 Then
            periodo_inicio = dtInicio.DateTime
            periodo_final = dtFinal.DateTime
        End If

        ' Tables, fields, joins, conditions, order and grouping of the SELECT; tbOrder stays
        ' empty, so no ORDER BY is requested.
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")


        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "pedcompra_recebeitens", "pedcompra_recebeitens", 0)

        ' Example: items received as 3 at cost 10 and 2 at cost 5 in the same group give
        ' qtde_total 5 and custo_total 40.
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido) as qtde_total")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido * pedcompra_recebeitens.precocusto) as custo_total")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "loja.fantasia")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "usuario.descricao as usuario_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "marca.descricao as marca_descricao")
        ' Un-aliased fields come back under their bare column names (emissaonf, numeronf, data,
        ' codigopedido, cod_loja, and "fantasia" from loja), and the handlers below read them by
        ' those names.
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.emissaonf")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.numeronf")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.data")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra.codigo as chave_pedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra.cod_fornecedor")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.codigo as chave_recebecabec")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_lojaestoque")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_recebeitens", "fornecedor.fantasia as fornecedor_fantasia")

        ' All joins are inner, so an item drops out if its product lacks a colour, model or brand
        ' row, or if its header lacks a store, user, order or supplier.
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join pedcompra_recebecabec on  pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join marca on modelo.cod_marca=marca.codigo ")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join loja on pedcompra_recebecabec.cod_loja=loja.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join usuario on pedcompra_recebecabec.usuario=usuario.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_recebeitens", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")

        ' Both date bounds are inclusive and use the pickers' DateTime values as they are.
        tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, periodo_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, periodo_final, "", 0, False, "<=")
        If cod_marca <> 0 Then tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_recebeitens", "modelo.cod_marca", "Int", cod_marca, Today, "", 0, False, "=")
        If cod_loja <> 0 Then tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja", "Int", cod_loja, Today, "", 0, False, "=")

        ' Every non-aggregated field is grouped, which gives one row per receipt header and brand.
        ' A receipt holding items of two brands yields two rows with the same chave_recebecabec.
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "loja.fantasia")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "usuario.descricao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "marca.descricao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.emissaonf")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.numeronf")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.data")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra.codigopedido")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra.codigo")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra.cod_fornecedor")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.codigo")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_lojaestoque")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_recebeitens", "fornecedor.fantasia")

        Try


            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRecebimento_agrupado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tbRecebimento_agrupado = obj.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            ' The grid is bound before the empty check, so an empty result clears the previous
            ' rows from the grid.
            RecebimentoagrupadoBindingSource.DataSource = tbRecebimento_agrupado

            ' On an empty result the grid is bound to the empty table, so it no longer shows the
            ' previous query's rows.
            If tb_Vazia(tbRecebimento_agrupado) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each filter's editor is enabled only while its radio value is 1; the query reads the radio
    ''' values, not whether an editor is enabled.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub


    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged

        If RadioGroup3.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Selection mode: replaces frmNFE_Nota.tbListaRecebimento with the receipt-header keys of the
    ''' selected rows and then closes this form.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' The target table gets its single "codigo" column only the first time, so later calls
        ' reuse it.
        If frmNFE_Nota.tbListaRecebimento.Columns.Count = 0 Then
            frmNFE_Nota.tbListaRecebimento.Columns.Add("codigo", GetType(Integer))

        End If

        frmNFE_Nota.tbListaRecebimento.Rows.Clear()

        ' Loop indexes are grid row handles, and GetDataSourceRowIndex maps each one to the table
        ' row so that sorting or filtering in the grid does not pick the wrong receipt. A receipt
        ' split over two brands can add its key twice.
        For i = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(i) = True Then
                With tbRecebimento_agrupado.Rows(GridView1.GetDataSourceRowIndex(i))
                    frmNFE_Nota.tbListaRecebimento.Rows.Add()
                    frmNFE_Nota.tbListaRecebimento.Rows(frmNFE_Nota.tbListaRecebimento.Rows.Count - 1).Item("codigo") = .Item("chave_recebecabec")
                End With
            End If
        Next

        ' Rows are marked unchanged before frmNFE_Nota reads the list.
        frmNFE_Nota.tbListaRecebimento.AcceptChanges()

        Me.Dispose()

    End Sub

    Private Sub navHistorico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistorico.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' wn_linhadev gives the data-table row of the focused grid row; the order key, order
        ' number and supplier name are passed to the history form through the shared structures.
        With tbRecebimento_agrupado.Rows(wn_linhadev(GridView1))
            stPedido.codigo = .Item("chave_pedido")
            stPedido.codigopedido = .Item("codigopedido")
            stFornecedor.fantasia = .Item("fornecedor_fantasia")
        End With

        ' The history dialogs are opened with their correction buttons turned off.
        stRecebimento.botoes_correcao = False
        frmHistoricoRecebimento.ShowDialog()

    End Sub
    Private Sub navHistoricoDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistoricoDetalhe.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim cod_loja_estoque As Integer
        With tbRecebimento_agrupado.Rows(wn_linhadev(GridView1))

            stRecebimento.pedido = .Item("codigopedido")
            stRecebimento.chave_recebecabec = .Item("chave_recebecabec")
            stRecebimento.nota = .Item("numeronf")

            stRecebimento.loja_fantasia = .Item("fantasia")
            stRecebimento.cod_loja = .Item("cod_loja")
            stRecebimento.fornecedor = .Item("fornecedor_fantasia")

            ' The stock store falls back to the receiving store. Example: cod_loja 3 with
            ' cod_lojaestoque NULL gives 3, and that store's name is then looked up in
            ' tbLoja_resumo.
            cod_loja_estoque = .Item("cod_loja")
            If IsDBNull(.Item("cod_lojaestoque")) = False Then
                cod_loja_estoque = .Item("cod_lojaestoque")
            End If

            stRecebimento.loja_fantasiaestoque = find_dataset(tbLoja_resumo, "codigo", "fantasia", cod_loja_estoque)

            stRecebimento.botoes_correcao = False
            frmHistoricoRecebimentoDetalhe.ShowDialog()
        End With

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' Prints the grid as currently laid out, under the title "Recebimento Agrupado".
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Recebimento Agrupado", True)


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' With the close button disabled, this is the normal way out when not selecting.
        Me.Dispose()

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid layout under the form name, the same key that Load passes to
        ' carregar_layout_grid.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout saved under the form name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
