' Lists payable titles with cod_status 1, filtered by supplier and/or a due-date range, and lets
' the user settle, cancel, edit, relocate or inspect them. carrega_dataset fills the lookup
' tables, and SimpleButton5 builds a query as a set of DataTables (tables, fields, joins, where,
' order, group) that it fills into tbTitulo, the grid's source. Every server call goes either to
' same-named local functions or to the SOAP client, depending on wc_tipoacesso. Dialogs get their
' input through the shared structures stFornecedor, stPagarNota and stDigital, which are set
' before ShowDialog and read afterwards through their confirma flag. After a confirmed settle or
' cancel, the affected rows are deleted from tbTitulo in memory instead of running the query
' again.
Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when all four lookup tables come back with rows. StatusgeralBindingSource
    ''' and CpcontacorrenteBindingSource are bound here, so this must succeed before those editors
    ''' have data. tbLocal and tbParametros are loaded but not bound in this method.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbLocal.Rows.Clear()
        tbStatusSimNao.Rows.Clear()
        tbParametros.Rows.Clear()
        tbContaCorrente.Rows.Clear()

        Try
            exibir_aguardando()

            ' With wc_tipoacesso "D", the local functions of the same name are called directly.
            ' Any other value routes the identical calls through the web service client, so both
            ' branches must be kept in step when a table is added.
            If wc_tipoacesso = "D" Then
                tbLocal = carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                tbStatusSimNao = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "baixa_retroativa", "codigo", "")
                tbContaCorrente = carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            Else
                ' The client used for the calls is the one that criar_obj_web(0) returns, which
                ' replaces the freshly constructed instance.
                Dim objws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objws = criar_obj_web(0)

                tbLocal = objws.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                tbStatusSimNao = objws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbParametros = objws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "baixa_retroativa", "codigo", "")
                tbContaCorrente = objws.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            End If
            fechar_aguardando()

            ' A single empty table fails the whole load. The caller gets False and sees one
            ' generic message, with nothing saying which table was empty.
            If tb_Vazia(tbLocal) Or tb_Vazia(tbStatusSimNao) Or tb_Vazia(tbParametros) Or tb_Vazia(tbContaCorrente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            StatusgeralBindingSource.DataSource = tbStatusSimNao
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente

            Return True
        Catch ex As System.Exception
            ' fechar_aguardando is called again here because an exception thrown during loading
            ' skips the call after the If block, and the waiting indicator would otherwise stay
            ' open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' The current supplier code is saved so it can be put back if the user closes the picker
        ' without confirming. Codigo is reset to 0 so the dialog starts with nothing chosen.
        Dim wn_codigo_anterior As Integer = stFornecedor.codigo
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.pedidocompra = False
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = False
        stFornecedor.leituraXML = False
        stFornecedor.nomeform = Me.Name

        frmFornecedor.ShowDialog()

        ' On confirm, the label shows the chosen supplier's fantasia and stFornecedor.codigo keeps
        ' the new code for the filter. On cancel, the earlier code is restored, so a previously
        ' chosen supplier still applies.
        If stFornecedor.confirma Then lblFornecedor.Text = stFornecedor.fantasia Else stFornecedor.codigo = wn_codigo_anterior
    End Sub

    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        ' EditValue 1 means the supplier filter is on: the picker button and the label are usable
        ' only in that state. Any other value disables and hides them.
        If radioFornecedor.EditValue = 1 Then
            GroupControl1.CustomHeaderButtons(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl1.CustomHeaderButtons(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub

    Private Sub radioVence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioVence.SelectedIndexChanged
        ' EditValue 1 turns the due-date filter on. The two date editors are enabled only then,
        ' matching the where clauses added in the search.
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Value 2 on both radios means no filter is active, and the search is refused. For
        ' example, supplier 2 with due date 1 goes ahead using only the date range.
        If radioFornecedor.EditValue = 2 And radioVence.EditValue = 2 Then
            mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Exit Sub
        End If

        Dim wn_fornecedor, wn_fornecedor_at As Integer
        Dim wd_vence1, wd_vence2 As Date

        ' These defaults stay in place when the matching filter is off. The where clauses that use
        ' the supplier code and the dates are added only when the filter is on.
        wn_fornecedor = 0
        wn_fornecedor_at = 999999

        wd_vence1 = New Date(1980, 1, 1)
        wd_vence2 = New Date(2050, 12, 31)

        If radioFornecedor.EditValue = 1 Then
            wn_fornecedor = stFornecedor.codigo
            wn_fornecedor_at = stFornecedor.codigo
        End If

        If radioVence.EditValue = 1 Then
            wd_vence1 = dtVence1.DateTime
            wd_vence2 = dtVence2.DateTime
        End If

        ' Both bounds pass through data_sem_hora before they become dtvencimento limits, so
        ' whatever time the date editors carry is handled the same way for each end.
        wd_vence1 = data_sem_hora(wd_vence1)
        wd_vence2 = data_sem_hora(wd_vence2)

        ''''''''''''''''''''' SELECT '''''''''''''''''''''
        Dim tabela As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' tabelas_SELECT_criar prepares the six description tables. Every later insert call adds
        ' rows to one of them, and the server assembles the statement from these rows.
        tabelas_SELECT_criar(tabela, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabela, "cp_titulo", "cp_titulo", 0)

        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.codigo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_nota")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.titulo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_local")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.extra")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtvencimento")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vloriginal")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vldesconto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vljuros")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.documento")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.nparcela")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_statusconferenciatitulo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_cc")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtincidencia")

        ' Fields from the joined tables are registered under the cp_titulo key, like the title's
        ' own fields. Aliases such as fornecedor_descricao are the column names the handlers below
        ' read from tbTitulo rows.
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.nota")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_ccusto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_fornecedor")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_subgrupo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.dtemissao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlbruto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vldesconto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlliquido")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.automatico")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.obs")

        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_localtitulo.descricao as localtitulo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_ccusto.descricao as ccusto_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor.fantasia as fornecedor_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_subgrupo.incidencia")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor_endereco.cnpj")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor_endereco.razao")

        ' Because these are inner joins, a title appears only if its note, location, cost centre,
        ' supplier, group and subgroup records all exist. The left join on fornecedor_endereco
        ' keeps titles that have no address row, leaving cnpj and razao null.
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join fornecedor_endereco on cp_nota.chavecnpj=fornecedor_endereco.chave")

        ' Only titles with cod_status 1 are listed. Cancelling a title writes 3 to this column, so
        ' a cancelled title drops out of the next search.
        tabelas_SELECT_inserirwhere(where, "cp_titulo", "cp_titulo.cod_status", "Int", 1, Today, "", 0, False, "=")

        ' The supplier is matched on cp_nota.cod_fornecedor with equality, using the code the
        ' picker left in stFornecedor.
        If radioFornecedor.EditValue = 1 Then tabelas_SELECT_inserirwhere(where, "cp_titulo", "cp_nota.cod_fornecedor", "Int", wn_fornecedor, Today, "", 0, False, "=")

        If radioVence.EditValue = 1 Then
            ' The two clauses make an inclusive range. For example, 01/03 to 31/03 keeps titles
            ' that fall due on both 01/03 and 31/03.
            tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtvencimento", "Date", 0, wd_vence1, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtvencimento", "Date", 0, wd_vence2, "", 0, False, "<=")
        End If

        ' Results are sorted by due date first, with ties broken by the supplier's fantasia.
        tabelas_SELECT_inserirorder(order, "cp_titulo", "dtvencimento")
        tabelas_SELECT_inserirorder(order, "cp_titulo", "fornecedor.fantasia")

        tbTitulo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbTitulo = select_tabelas_padrao_unica(wn_wregcliente, tabela, campos, where, join, order, group)
            Else
                Dim objws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objws = criar_obj_web(0)

                tbTitulo = objws.select_tabelas_padrao_unica(wn_wregcliente, tabela, campos, where, join, order, group)
            End If
            fechar_aguardando()

            ' An empty result is reported with the same message as a load failure. The binding
            ' source is not reassigned in that case.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' Binding happens only after a successful load. Focus moves to the grid so keyboard
            ' actions work on the results straight away.
            TitulosabertoBindingSource.DataSource = tbTitulo
            GridView1.Focus()
        Catch ex As System.Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Nothing opens unless linha_valida accepts the focused row of GridView1.
        If Not linha_valida(GridView1) Then Exit Sub

        frmCP_LocalTituloSelecionar.ShowDialog()
    End Sub

    Private Sub cmdBaixar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBaixar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub

        stPagarNota.confirma = False
        Dim wn_linha, wn_i, wn_cc As Integer
        Dim wc_existe As Boolean = False

        ' With one row selected, the single-payment dialog is used. If it confirms, the row at
        ' wn_linhadev(GridView1) is deleted, and AcceptChanges removes it from the grid at once.
        If GridView1.SelectedRowsCount = 1 Then
            frmTitulo_Pagar_Unico.ShowDialog()
            If stPagarNota.confirma Then
                tbTitulo.Rows(wn_linhadev(GridView1)).Delete()
                tbTitulo.AcceptChanges()
            End If
        Else

            ' wn_contaprevisa starts at -1 as a "not yet set" marker. The first selected row's
            ' cod_cc (null counts as 0) sets it, and any later row with a different value aborts.
            ' For example, cod_cc values 5, null and 5 stop at the second row, because 0 differs
            ' from 5.
            wn_contaprevisa = -1
            Dim tbAux As New DataTable
            tbAux.Columns.Add("codigo", GetType(Integer))

            ' The loop walks grid row handles and maps each one through GetDataSourceRowIndex, so
            ' sorting or grouping in the grid still points at the correct tbTitulo row.
            For wn_linha = 0 To GridView1.RowCount - 1
                If GridView1.IsRowSelected(wn_linha) Then
                    Dim dr As DataRow = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(wn_linha))

                    ' The codigo of each selected title is collected in tbAux. Deletion later
                    ' matches on codigo, not on position, because positions can change while the
                    ' dialog is open.
                    tbAux.Rows.Add()
                    tbAux.Rows(tbAux.Rows.Count - 1).Item("codigo") = dr.Item("codigo")

                    If IsDBNull(dr.Item("cod_cc")) Then wn_cc = 0 Else wn_cc = dr.Item("cod_cc")

                    If wn_contaprevisa = -1 Then
                        wn_contaprevisa = wn_cc
                    Else
                        If wn_contaprevisa <> wn_cc Then
                            ' Leaving here skips the dialog entirely, and the grid selection is
                            ' kept so the user can adjust it.
                            mensagem("Atenção!", "Baixa múltipla não disponível para lançamentos com Contas Correntes Previstas diferentes.")
                            Exit Sub
                        End If
                    End If

                    dr = Nothing
                End If
            Next

            frmTitulo_Pagar_Multiplo.ShowDialog()

            If stPagarNota.confirma Then
                ' Each row whose codigo is in tbAux is marked Deleted. The single AcceptChanges
                ' after the loop removes all of them together. The cost is rows times selected
                ' titles comparisons.
                For wn_linha = tbTitulo.Rows.Count - 1 To 0 Step -1
                    Dim dr As DataRow = tbTitulo.Rows(wn_linha)

                    wc_existe = False
                    For wn_i = 0 To tbAux.Rows.Count - 1
                        If dr.Item("codigo") = tbAux.Rows(wn_i).Item("codigo") Then
                            wc_existe = True
                            Exit For
                        End If
                    Next

                    If wc_existe Then
                        dr.Delete()
                    End If

                    dr = Nothing
                Next
                tbTitulo.AcceptChanges()
            End If
        End If

        ' The selection is cleared after either path so that a later action does not reuse rows
        ' from the previous one.
        GridView1.ClearSelection()
        GridView1.Focus()
    End Sub

    Private Sub cmdEditarLancamento_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTitulo.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        frmTitulo_Editar.ShowDialog()
    End Sub

    Private Sub cmdAlterarLocal_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarLocal.ItemClick
        Dim wn_linha, wn_contador As Integer

        wn_contador = 0
        ' The loop stops at the first selected row, so wn_contador ends as 0 or 1. It serves only
        ' to check that a selection exists before the location dialog opens.
        For wn_linha = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_linha) Then
                Dim dr As DataRow = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(wn_linha))

                wn_contador += 1

                Exit For
            End If
        Next

        If wn_contador = 0 Then
            mensagem("Atenção!", "Selecione os titulos que você deseja alterar Local.")
            Exit Sub
        End If

        frmCP_LocalTituloSelecionar.ShowDialog()
    End Sub

    Private Sub cmdAlterarContaPrevista_LinkClicked_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarContaPrevista.ItemClick
        Dim wn_linha, wn_contador As Integer

        wn_contador = 0
        ' This is the same selection check as for changing the location, done before the dialog
        ' that picks the forecast current account opens.
        For wn_linha = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_linha) Then
                Dim dr As DataRow = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(wn_linha))

                wn_contador += 1

                Exit For
            End If
        Next

        If wn_contador = 0 Then
            mensagem("Atenção!", "Selecione os titulos que você deseja alterar a Conta Corrente Prevista.")
            Exit Sub
        End If

        frmCP_ContaPrevistaSelecionar.ShowDialog()
    End Sub

    Private Sub cmdVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerLancamento.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        ' The note behind the focused title is opened with exibirsalvar False, so the dialog is
        ' given no save option. nomeform tells it which form called it.
        stPagarNota.codnota = dr.Item("cod_nota")
        stPagarNota.exibirsalvar = False
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False
        frmNotasLancar.ShowDialog()

        dr = Nothing
    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' The grid is printed with the fixed report title "Contas à Pagar".
        botao_imprimir(GridControl1, GridView1, "Contas à Pagar", True)
    End Sub

    Private Sub cmdCanelar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCanelar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub

        ' Cancelling works on exactly one title. Several selected rows are refused before any
        ' confirmation is asked.
        If GridView1.SelectedRowsCount > 1 Then
            mensagem("Atenção!", "Apenas um lançamento deve estar selecionado para cancelamento.")
            Exit Sub
        End If

        Dim wn_codigo As Integer = 0
        Dim dr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        ' The prompt shows the supplier and the value formatted with "n2", meaning thousands
        ' separators and two decimals, such as 1.234,50 under a Brazilian culture. Declining exits
        ' before anything is sent.
        If Not confirma("Cancelar Título", "Pode cancelar título do fornecedor: " & dr.Item("fornecedor_descricao") & ", valor R$ " & Format(dr.Item("vloriginal"), "n2") & " ?") Then Exit Sub

        ' The code is copied out of the row so the row itself is not needed once the update has
        ' been sent.
        wn_codigo = CInt(dr.Item("codigo"))

        dr = Nothing

        Dim tabela As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabela, campos)

        ' This builds an update on cp_titulo for the row whose codigo equals wn_codigo. The three
        ' fields set status 3 and today's date for both dtpagamento and dtbaixa.
        tabelas_IUD_inserirtabela(tabela, "update", "cp_titulo", "codigo", wn_codigo)

        tabelas_IUD_inserircampo(campos, "cp_titulo", "cod_status", "Int", 3, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "cp_titulo", "dtpagamento", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "cp_titulo", "dtbaixa", "Date", 0, Today, "", 0, False)

        ' WS_vf records whether the call threw. The Finally blocks close the waiting indicator
        ' whether or not the call succeeds.
        Dim WS_vf As Boolean = True
        Dim ds As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ds = atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch ex As System.Exception
                WS_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objws = criar_obj_web(0)

                ds = objws.atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch ex As System.Exception
                WS_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not WS_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a table whose first row carries vf and mensagem. A False vf
        ' shows the server's own message, and the row stays in the grid.
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' After a successful update, the focused row is removed locally, matching the cod_status 1
        ' filter that would now exclude it.
        tbTitulo.Rows(wn_linhadev(GridView1)).Delete()
        tbTitulo.AcceptChanges()
    End Sub

    Private Sub cmdDigital_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick
        ' The digital-folder settings are checked first. An empty pasta_fotos means the feature
        ' was never configured, and the user is pointed to the setup.
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de Contas à Pagar, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        ' The note's details are copied into stPagarNota for the digital-file form to use. These
        ' columns come from the joined tables in the search query.
        stPagarNota.codnota = dr.Item("cod_nota")
        stPagarNota.dtemissao = dr.Item("dtemissao")
        stPagarNota.fornecedor = dr.Item("fornecedor_descricao")
        stPagarNota.grupo = dr.Item("grupo_descricao")
        stPagarNota.subgrupo = dr.Item("subgrupo_descricao")
        stPagarNota.valor = dr.Item("vlliquido")

        dr = Nothing

        stDigital.so_exibir = True
        stDigital.pagar_ou_funcionario = "P"

        ' Disposing the default instance first means the next reference to frmDigitalPagar builds
        ' a new form, so nothing from an earlier opening carries over.
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub
End Class
