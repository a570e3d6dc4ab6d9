' Lists one store's financial sale entries for a chosen day whose cod_statusconcilia is 2, and
' lets the user remove the reconciliation of a selected entry. On load it restores the grid layout
' and fetches the lookup tables into dsTabelas, then binds them to the combos. It defaults the
' date to today and the store to the first store row. The button runs carrega_lancamentos, which
' describes a select, fetches the result into tbLancamento and binds it to the grid. Every server
' call picks the in-process WebServiceLocal when wc_tipoacesso is "D" and a SOAP client otherwise.
Imports DevExpress.XtraEditors

Public Class frmCO_Conciliados
    ''' <summary>
    ''' Replaced wholesale by the service result in carregar_dataset, which is why the binding
    ''' sources are reassigned after every fetch.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Replaced by each query result. Grid rows are mapped back to this table through the index
    ''' that wn_linhadev returns for GridView1.
    ''' </summary>
    Private tbLancamento As New DataTable
    Private tbFinanceiroVenda As New DataTable
    Private Sub frmCO_Conciliados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        If Not carregar_dataset() Then
            Me.Dispose()
            Return
        End If

        dtInicio.DateTime = Today
        ' Indexes Rows(0), so an empty store table raises an error here.
        cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")

    End Sub
    Function carregar_dataset() As Boolean
        ' CARREGA DATASET
        Dim tbSelect = New dsApoio.TabelasSelectDataTable

        ' Each request uses its table name as its key, and the binding code later looks the tables
        ' up in dsTabelas by these same names.
        inserir_pedido_select(tbSelect, "usuario", "usuario", "*", "", 0,
                              "", 0, "codigo", "", "")

        inserir_pedido_select(tbSelect, "loja", "loja", "codigo,fantasia", "", 0,
                              "", 0, "codigo", "", "")

        inserir_pedido_select(tbSelect, "venda_pagto", "venda_pagto", "*", "", 0,
                              "", 0, "codigo", "", "")

        inserir_pedido_select(tbSelect, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0,
                             "", 0, "codigo", "", "")

        inserir_pedido_select(tbSelect, "venda_tipo", "venda_tipo", "*", "", 0,
                             "", 0, "codigo", "", "")

        inserir_pedido_select(tbSelect, "venda_movimento", "venda_movimento", "*", "", 0,
                             "", 0, "codigo", "", "")


        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            ' Access mode "D" calls the local service directly. Otherwise the SOAP client built by
            ' New is discarded and replaced by the one criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbSelect)
            Else
                Dim sc = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sc = criar_obj_web(0)
                dsTabelas = sc.carrega_lista_tabelas(wn_wregcliente, tbSelect)
            End If
            fechar_aguardando()

            ' A dataset with no tables counts as a failure, like an exception does. Both paths
            ' close the waiting indicator before showing the error.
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
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.carrega_lancamentos()
        GridView1.CollapseAllGroups()
    End Sub
    Function carrega_lancamentos() As Boolean
        'CARREGAR LANCAMENTOS
        Dim wdt_dataini As Date

        ' The time part is dropped because the date filter below is an equality test.
        wdt_dataini = data_sem_hora(dtInicio.DateTime)

        Dim sctabelas = New DataTable("tabelas")
        Dim sccampos = New DataTable("campos")
        Dim scjoin = New DataTable("join")
        Dim scwhere = New DataTable("where")
        Dim scorder = New DataTable("order")
        Dim scgroup = New DataTable("group")

        tabelas_SELECT_criar(sctabelas, sccampos, scjoin, scwhere, scorder, scgroup)

        tabelas_SELECT_inserirtabela(sctabelas, "venda_financeiro", "venda_financeiro", 0)
        tabelas_SELECT_inserircampos(sccampos, "venda_financeiro", "venda_financeiro.*")
        tabelas_SELECT_inserircampos(sccampos, "venda_financeiro", "venda_pagto.cod_grupo")
        tabelas_SELECT_inserircampos(sccampos, "venda_financeiro", "venda_cabec.pedido")
        tabelas_SELECT_inserirjoin(scjoin, "venda_financeiro", "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo")
        ' The join is limited to cod_tipo <= 3. A row with cod_tipo 4 is still returned, but its
        ' pedido column is null.
        tabelas_SELECT_inserirjoin(scjoin, "venda_financeiro", "left join venda_cabec on (venda_financeiro.cod_origem=venda_cabec.codigo and venda_financeiro.cod_tipo<=3)")

        tabelas_SELECT_inserirwhere(scwhere, "venda_financeiro", "venda_financeiro.data", "Date", 0, wdt_dataini, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(scwhere, "venda_financeiro", "venda_financeiro.cod_loja", "Int", cmbLoja.EditValue, Today, "", 0, False, "=")
        ' Keeps only entries whose reconciliation status equals 2.
        tabelas_SELECT_inserirwhere(scwhere, "venda_financeiro", "cod_statusconcilia", "Int", 2, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(scorder, "venda_financeiro", "venda_financeiro.cod_pagto")


        ' Empties the table that is currently bound before the reference is replaced. If the fetch
        ' then fails, the grid shows no rows rather than the previous day's rows.
        tbLancamento.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLancamento = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, sctabelas, sccampos, scwhere, scjoin, scorder, scgroup)
            Else
                Dim sc = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sc = criar_obj_web(0)
                tbLancamento = sc.select_tabelas_padrao_unica(wn_wregcliente, sctabelas, sccampos, scwhere, scjoin, scorder, scgroup)
            End If
            fechar_aguardando()
            ' An empty result gets the same message as a load failure, so a day with no matching
            ' entries is reported as an error.
            If tb_Vazia(tbLancamento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            NaoconciliadosBindingSource.DataSource = tbLancamento

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


        Return True
    End Function
    Private Sub navDesconciliar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesconciliar.LinkClicked
        'EFETUA RETIRADA DE CONCILIACAO DE PARCELA
        Dim wn_codigo As Integer
        Dim wn_arquivo As Integer
        Dim wr_valor As Single
        Dim wl_retirou As Boolean

        Dim ds_jsontipo As DataTable


        If Not linha_valida(GridView1) Then Return
        If Not confirma("Atenção!", "Deseja retirar a conciliação desta transação ?") Then Return

        ' The focused grid row is translated to a table index, and the key, file code and amount
        ' are read from that row to send to the server.
        With tbLancamento.Rows(wn_linhadev(GridView1))
            wn_codigo = .Item("codigo")
            wn_arquivo = .Item("cod_arquivo")
            wr_valor = .Item("valor")
        End With

        ' The flag becomes False only when the call throws, which separates a connection failure
        ' from a rejection reported by the server.
        wl_retirou = True
        ds_jsontipo = New DataTable


        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ds_jsontipo = WebServiceLocal.frmConciliacao_RetirarConciliacao(wn_wregcliente, wn_arquivo, wn_codigo, wr_valor)
            Catch ex As Exception
                wl_retirou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim sc = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                sc = criar_obj_web(0)
                ds_jsontipo = sc.frmConciliacao_RetirarConciliacao(wn_wregcliente, wn_arquivo, wn_codigo, wr_valor)
            Catch ex As Exception
                wl_retirou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_retirou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Return
        End If
        ' The service answers with a table whose first row carries the flag vf and a mensagem.
        ' When vf is False, the server's text is shown and the row stays in place.
        If ds_jsontipo.Rows(0).Item("vf") = False Then
            erro_comum(ds_jsontipo.Rows(0).Item("mensagem"))
            Return
        End If

        ' AcceptChanges right after Delete removes the row for good instead of leaving it pending
        ' as deleted, so it drops out of the grid at once.
        tbLancamento.Rows(wn_linhadev(GridView1)).Delete()
        tbLancamento.AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form. It is the same call Load uses when loading fails.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's name, which is the key Load passes to
        ' carregar_layout_grid.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under the form's name, so the next load no longer finds a
        ' saved layout for this form.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
