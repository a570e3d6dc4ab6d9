''' <summary>
''' Records a single supplier payable, either paid or as one open instalment, and hands it to a save
''' service. Load calls carrega_dataset first, and the form disposes itself if that fails. Otherwise
''' it sets defaults and fills the statement-description combo from a table loaded there.
''' cmdConfirma_Click validates the choices, builds a header row and one instalment row, and sends
''' them through the local service or a SOAP client depending on wc_tipoacesso. On success it
''' appends a matching row to frmNotas.tbCPNota, sets stPagarNota.confirma and closes. The
''' module-level tables are state shared by loading, the lookups and the confirm handler.
''' </summary>
Public Class frmNotasLancarPaga
    ''' <summary>
    ''' Lookup tables shared across the form; carrega_dataset replaces each instance with the table
    ''' returned by the service, so these initial objects only serve until loading runs.
    ''' </summary>
    Dim tbLocalTitulo As New DataTable
    Dim tbSelecionaGrupo As New DataTable
    Dim tbCentroCusto As New DataTable
    Dim tbContaCorrente As New DataTable
    Dim tbFormaPagto As New DataTable
    Dim tbDescricaoExtrato As New DataTable
    Dim tbParametros As New DataTable

    Private Sub frmNotasLancarPaga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails the form is disposed and Load stops, so none of the defaults below
        ' are applied.
        If carrega_dataset() = False Then Dispose() : Exit Sub

        LabelControl3.Text = stFornecedor.fantasia
        ' Parcela Única em Aberto (opcao_lancamento 2) saves the instalment open, due on the date given.
        If stPagarNota.opcao_lancamento = 2 Then Text = "Lançar Parcela Única em Aberto" : GroupControl6.Text = "Data do Vencimento" : GroupControl1.Text = "Valor"
        ' Zero in the lookups and the value field means nothing chosen, which is exactly what
        ' cmdConfirma_Click checks for.
        DateEdit1.DateTime = Today
        SearchLookUpEdit1.EditValue = 0
        LookUpEdit1.EditValue = 0
        CalcEdit3.Value = 0
        LookUpEdit1.EditValue = 0
        LookUpEdit3.EditValue = 0
        LookUpEdit4.EditValue = 0
        TextEdit1.Text = ""
        MemoEdit1.Text = ""
        txtNota.Text = ""
        txtTitulo.Text = ""
        optExtra.EditValue = "N"

        carregar_descricoes_extrato()

        ' Rows(0) is present because carrega_dataset rejects an empty tbParametros; value 1 means
        ' the extract description comes from the group/subgroup text, so the free-text frame is
        ' disabled, and any other value enables it.
        If tbParametros.Rows(0)("descricaopadraoextrato") = 1 Then fraDescricaoExtrato.Enabled = False Else : fraDescricaoExtrato.Enabled = True
        optDescricaoExtrato.EditValue = tbParametros.Rows(0)("descricaopadraoextrato")
    End Sub

    ''' <summary>
    ''' Describes the group/subgroup query in six helper tables, then fetches seven tables from the
    ''' server; returns False, after closing the waiting indicator, if any table comes back empty or
    ''' any call throws.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbLocalTitulo.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        tbDescricaoExtrato.Rows.Clear()
        tbParametros.Rows.Clear()

        ' The six tables describe one SELECT for the service, one per clause: tables, fields,
        ' joins, filters, ordering and grouping; tabelas_SELECT_criar prepares them before
        ' anything is inserted.
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        Call tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        Call tabelas_SELECT_inserirtabela(tbTabelas, "cp_subgrupo", "cp_subgrupo", 0)

        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_subgrupo.codigo")
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_subgrupo.cod_grupo")
        ' Builds a combined label such as "Group - Subgroup" from the joined group description, a
        ' space-hyphen-space separator and the subgroup description.
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_grupo.descricao + ' - ' +  cp_subgrupo.descricao as descricao_completa")
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_grupo.descricao as descricao_grupo")
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_subgrupo.descricao as descricao_subgrupo")
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_subgrupo.incidencia")
        Call tabelas_SELECT_inserircampos(tbCampos, "cp_subgrupo", "cp_subgrupo.mercadoria")

        ' The inner join drops subgroups whose cod_grupo has no matching group row.
        Call tabelas_SELECT_inserirjoin(tbJoin, "cp_subgrupo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

        ' Three equality filters on the group and subgroup active flags and on idDRE; the meaning
        ' of the remaining arguments is set by tabelas_SELECT_inserirwhere.
        Call tabelas_SELECT_inserirwhere(tbWhere, "cp_subgrupo", "cp_grupo.ativo", "Bit", 0, Today, "", 0, True, "=")
        Call tabelas_SELECT_inserirwhere(tbWhere, "cp_subgrupo", "cp_subgrupo.ativo", "Bit", 0, Today, "", 0, True, "=")
        Call tabelas_SELECT_inserirwhere(tbWhere, "cp_subgrupo", "cp_subgrupo.idDRE", "Int", 0, Today, "", 0, False, "=")

        ' Ordering by group description, then subgroup description, keeps each group's subgroups
        ' together in the lookup.
        Call tabelas_SELECT_inserirorder(tbOrder, "cp_subgrupo", "cp_grupo.descricao")
        Call tabelas_SELECT_inserirorder(tbOrder, "cp_subgrupo", "cp_subgrupo.descricao")

        Try
            Call exibir_aguardando()
            ' "D" uses WebServiceLocal, any other value a SOAP client; both branches request the
            ' same seven tables with the same arguments, so a change to one must be repeated in
            ' the other.
            If wc_tipoacesso = "D" Then
                tbLocalTitulo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                tbSelecionaGrupo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_ccusto", "*", "descricao", "", "ativo=1")
                tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbDescricaoExtrato = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")

            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The freshly constructed client is replaced by the one returned from
                ' criar_obj_web(0).
                ws = criar_obj_web(0)
                tbLocalTitulo = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                tbSelecionaGrupo = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbCentroCusto = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_ccusto", "*", "descricao", "", "ativo=1")
                tbContaCorrente = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                tbFormaPagto = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbDescricaoExtrato = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_descricaoextrato", "descricao")
                tbParametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "descricaopadraoextrato", "codigo", "")

            End If
            Call fechar_aguardando()
            ' Or evaluates every tb_Vazia call; an empty table of any kind, including the extract
            ' descriptions or parameters, blocks the form.
            If tb_Vazia(tbLocalTitulo) Or tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbCentroCusto) Or tb_Vazia(tbContaCorrente) Or tb_Vazia(tbFormaPagto) Or tb_Vazia(tbDescricaoExtrato) Or tb_Vazia(tbParametros) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            End If

            ' Only five tables feed binding sources; tbDescricaoExtrato and tbParametros are read
            ' directly in code.
            CplocaltituloBindingSource.DataSource = tbLocalTitulo
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CpccustoBindingSource.DataSource = tbCentroCusto
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CpformapagtoBindingSource.DataSource = tbFormaPagto

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Puts a blank entry first, then one item per description row, and clears the text so no
    ''' description is preselected; always returns True.
    ''' </summary>
    Function carregar_descricoes_extrato() As Boolean
        cmbDescricao.Properties.Items.Clear()

        cmbDescricao.Properties.Items.Add("")

        Dim contador As Integer
        For contador = 0 To tbDescricaoExtrato.Rows.Count - 1
            With tbDescricaoExtrato.Rows(contador)
                cmbDescricao.Properties.Items.Add(.Item("descricao"))
            End With
        Next

        cmbDescricao.Text = ""

        Return True
    End Function

    ''' <summary>
    ''' Checks run in order and the first failure shows its message and leaves the form open; a zero
    ''' value and a negative value get separate messages.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If LookUpEdit2.EditValue = 0 Then mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.") : Exit Sub
        If SearchLookUpEdit1.EditValue = 0 Then mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.") : Exit Sub
        If CalcEdit3.Value = 0 Then mensagem("Atenção!", "Informe o valor para o parcelamento.") : Exit Sub
        If CalcEdit3.Value < 0 Then mensagem("Atenção!", "Valor não pode ser negativo.") : Exit Sub
        If LookUpEdit1.EditValue = 0 Then mensagem("Atenção!", "Selecione o LOCAL para o título.") : Exit Sub
        If LookUpEdit3.EditValue = 0 Then mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.") : Exit Sub
        If LookUpEdit4.EditValue = 0 Then mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.") : Exit Sub

        ' In mode 2 a description is required; the trimmed text is written back, so an entry of
        ' only spaces counts as empty.
        If optDescricaoExtrato.EditValue = 2 Then
            cmbDescricao.Text = Trim(cmbDescricao.Text)
            If cmbDescricao.Text = "" Then
                mensagem("Atenção!", "Informe a descrição do lançamento no extrato de conta corrente.")
                Exit Sub
            End If
        End If

        MemoEdit1.Text = Trim(MemoEdit1.Text)

        Dim INCIDENCIA As Integer

        ' The subgroup's incidencia is a month offset used below to derive the incidence date from
        ' the due date.
        INCIDENCIA = find_dataset(tbSelecionaGrupo, "codigo", "incidencia", SearchLookUpEdit1.EditValue)

        ' These tables follow the shape the save service expects; only the header and one include
        ' row are filled, while the alter, exclude and order tables are sent empty.
        Dim tbCabecalhoNota As New DataTable("cabecalho")
        tbCabecalhoNota.Columns.Add("nota", GetType(String))
        tbCabecalhoNota.Columns.Add("cod_ccusto", GetType(Integer))
        tbCabecalhoNota.Columns.Add("cod_fornecedor", GetType(Integer))
        tbCabecalhoNota.Columns.Add("cod_grupo", GetType(Integer))
        tbCabecalhoNota.Columns.Add("cod_subgrupo", GetType(Integer))
        tbCabecalhoNota.Columns.Add("dtemissao", GetType(Date))
        tbCabecalhoNota.Columns.Add("vlbruto", GetType(Single))
        tbCabecalhoNota.Columns.Add("vldesconto", GetType(Single))
        tbCabecalhoNota.Columns.Add("vlliquido", GetType(Single))
        tbCabecalhoNota.Columns.Add("cod_pedido", GetType(Integer))
        tbCabecalhoNota.Columns.Add("cod_usuario", GetType(Integer))
        tbCabecalhoNota.Columns.Add("automatico", GetType(String))
        tbCabecalhoNota.Columns.Add("obs", GetType(String))
        tbCabecalhoNota.Columns.Add("chaveacesso", GetType(String))
        tbCabecalhoNota.Columns.Add("chavecnpj", GetType(String))
        tbCabecalhoNota.Columns.Add("descricaoextrato", GetType(String))

        Dim tbTituloIncluir As New DataTable("tituloincluir")
        tbTituloIncluir.Columns.Add("nparcela", GetType(Integer))
        tbTituloIncluir.Columns.Add("titulo", GetType(String))
        tbTituloIncluir.Columns.Add("cod_local", GetType(Integer))
        tbTituloIncluir.Columns.Add("extra", GetType(String))
        tbTituloIncluir.Columns.Add("dtvencimento", GetType(Date))
        tbTituloIncluir.Columns.Add("vloriginal", GetType(Single))
        tbTituloIncluir.Columns.Add("vldesconto", GetType(Single))
        tbTituloIncluir.Columns.Add("vljuros", GetType(Single))
        tbTituloIncluir.Columns.Add("documento", GetType(String))
        tbTituloIncluir.Columns.Add("cod_cc", GetType(Integer))
        tbTituloIncluir.Columns.Add("cod_formapagto", GetType(Integer))
        tbTituloIncluir.Columns.Add("dtincidencia", GetType(Date))

        Dim tbTituloAlterar As New DataTable("tituloalterar")
        tbTituloAlterar.Columns.Add("codigo", GetType(Integer))
        tbTituloAlterar.Columns.Add("nparcela", GetType(Integer))
        tbTituloAlterar.Columns.Add("titulo", GetType(String))
        tbTituloAlterar.Columns.Add("cod_local", GetType(Integer))
        tbTituloAlterar.Columns.Add("extra", GetType(String))
        tbTituloAlterar.Columns.Add("dtvencimento", GetType(Date))
        tbTituloAlterar.Columns.Add("vloriginal", GetType(Single))
        tbTituloAlterar.Columns.Add("vldesconto", GetType(Single))
        tbTituloAlterar.Columns.Add("vljuros", GetType(Single))
        tbTituloAlterar.Columns.Add("documento", GetType(String))
        tbTituloAlterar.Columns.Add("dtincidencia", GetType(Date))

        Dim tbTituloExcluir As New DataTable("tituloexcluir")
        tbTituloExcluir.Columns.Add("codigo", GetType(Integer))

        Dim tbPedidosIncluir As New DataTable("pedido")
        tbPedidosIncluir.Columns.Add("cod_pedido", GetType(Integer))

        tbCabecalhoNota.Rows.Add()
        With tbCabecalhoNota.Rows(0)
            .Item("nota") = Trim(txtNota.Text)
            .Item("cod_ccusto") = LookUpEdit2.EditValue
            .Item("cod_fornecedor") = stFornecedor.codigo
            ' The lookup holds the subgroup code, so the group code is fetched from that
            ' subgroup's row in tbSelecionaGrupo.
            .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
            .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
            .Item("dtemissao") = Today()
            ' With the discount fixed at zero, gross and net both equal the entered value.
            .Item("vlbruto") = CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("vlliquido") = CalcEdit3.EditValue
            .Item("cod_pedido") = DBNull.Value
            .Item("cod_usuario") = stUsuario.codigo
            .Item("automatico") = "N"
            .Item("obs") = MemoEdit1.Text
            .Item("chaveacesso") = ""
            .Item("chavecnpj") = 0

            ' Option 1 stores the text shown in the group/subgroup lookup; any other option stores
            ' the combo text validated above.
            If optDescricaoExtrato.EditValue = 1 Then
                .Item("descricaoextrato") = SearchLookUpEdit1.Text
            Else
                .Item("descricaoextrato") = cmbDescricao.Text
            End If
        End With

        ' Exactly one instalment, numbered 1, carrying the full value with no discount or
        ' interest.
        tbTituloIncluir.Rows.Add()
        With tbTituloIncluir.Rows(tbTituloIncluir.Rows.Count - 1)
            .Item("titulo") = Trim(txtTitulo.Text)
            .Item("nparcela") = 1
            .Item("cod_local") = LookUpEdit1.EditValue
            .Item("extra") = optExtra.EditValue
            .Item("dtvencimento") = DateEdit1.DateTime
            .Item("vloriginal") = CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("vljuros") = 0
            .Item("documento") = Trim(TextEdit1.Text)
            .Item("cod_cc") = LookUpEdit3.EditValue
            .Item("cod_formapagto") = LookUpEdit4.EditValue
            ' Incidence 0 keeps the due date; otherwise AddMonths shifts it, for example 15 Jan
            ' with incidencia 1 gives 15 Feb, and 31 Jan with 1 is clamped to the last day of
            ' February.
            If INCIDENCIA = 0 Then
                .Item("dtincidencia") = DateEdit1.DateTime
            Else
                Dim datavencimentoincidencia As Date = DateEdit1.DateTime
                datavencimentoincidencia = datavencimentoincidencia.AddMonths(INCIDENCIA)
                .Item("dtincidencia") = datavencimentoincidencia
            End If
        End With

        ' gravou turns False only when the service call throws; a reply that reports failure is
        ' handled separately below.
        Dim gravou As Boolean = True
        Dim tbRetorno As DataTable = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The last argument is True for every mode except opcao_lancamento 2, the open
                ' single instalment; the other flags are fixed.
                tbRetorno = WebServiceLocal.frmNotasLancar_Salvar(wn_wregcliente, 0, True, True, False, tbCabecalhoNota, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbPedidosIncluir, stPagarNota.opcao_lancamento <> 2)
            Catch ex As Exception
                gravou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmNotasLancar_Salvar(wn_wregcliente, 0, True, True, False, tbCabecalhoNota, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbPedidosIncluir, stPagarNota.opcao_lancamento <> 2)
            Catch ex As Exception
                gravou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If gravou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        ElseIf tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem")) : Exit Sub

        Else
            ' Mirrors the saved header into the list form's table, using the code assigned by the
            ' server plus description columns for display, so the list updates without reloading.
            frmNotas.tbCPNota.Rows.Add()
            Dim l As Integer = frmNotas.tbCPNota.Rows.Count - 1
            With frmNotas.tbCPNota.Rows(l)
                .Item("codigo") = tbRetorno.Rows(0)("codigo")
                .Item("nota") = Trim(txtNota.Text)
                .Item("cod_ccusto") = LookUpEdit2.EditValue
                .Item("cod_fornecedor") = stFornecedor.codigo
                .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
                .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                .Item("dtemissao") = Today()
                .Item("vlbruto") = CalcEdit3.EditValue
                .Item("vldesconto") = 0
                .Item("vlliquido") = CalcEdit3.EditValue
                .Item("cod_usuario") = stUsuario.codigo
                .Item("obs") = MemoEdit1.Text
                .Item("ccusto_descricao") = LookUpEdit2.Text
                .Item("fornecedor_descricao") = LabelControl3.Text
                .Item("grupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_grupo", SearchLookUpEdit1.EditValue)
                .Item("subgrupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_subgrupo", SearchLookUpEdit1.EditValue)
                .Item("usuario_descricao") = stUsuario.descricao
                .Item("cod_pedido") = DBNull.Value
                .Item("relacao_pedidos") = ""
                .Item("cod_statusconferencia") = 0
                .Item("dtlanca") = Today()
                ' AcceptChanges marks the new row Unchanged, so frmNotas does not treat it as a
                ' pending insert.
                .AcceptChanges()
            End With

            ' Tells the caller that a payable was saved; cancelling leaves this flag untouched.
            stPagarNota.confirma = True

            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Same rule as in Load: option 1 disables the free-text frame, any other option enables it.
    ''' </summary>
    Private Sub optDescricaoExtrato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDescricaoExtrato.SelectedIndexChanged
        If optDescricaoExtrato.EditValue = 1 Then
            fraDescricaoExtrato.Enabled = False
        Else
            fraDescricaoExtrato.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When the cost centre loses focus, the current account is prefilled from that centre's
    ''' cod_cc; a null or empty selection, or a null cod_cc, resets it to 0.
    ''' </summary>
    Private Sub LookUpEdit2_LostFocus(sender As Object, e As EventArgs) Handles LookUpEdit2.LostFocus
        If IsDBNull(LookUpEdit2.EditValue) = True Then
            LookUpEdit3.EditValue = 0
        Else
            If LookUpEdit2.EditValue = Nothing Then
                LookUpEdit3.EditValue = 0
            Else
                ' ItemIndex is used as a row index into tbCentroCusto, which holds because the
                ' lookup is bound to that table through CpccustoBindingSource.
                If IsDBNull(tbCentroCusto.Rows(LookUpEdit2.ItemIndex)("cod_cc")) = True Then
                    LookUpEdit3.EditValue = 0
                Else
                    LookUpEdit3.EditValue = tbCentroCusto.Rows(LookUpEdit2.ItemIndex)("cod_cc")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving and without setting stPagarNota.confirma.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
