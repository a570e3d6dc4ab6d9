''' <summary>
''' A form that loads the cp_ccusto rows, joined to loja, into a grid through
''' RelacaorateioBindingSource and lets the user edit each row's vlrateio percentage. The
''' percentages can also be recomputed from each row's share of vlliquido sales over a chosen
''' period. tbCCusto is the bound working table, and tbCCustoCopia is a snapshot taken once on load.
''' verifica_alteracao and salvar_alteracoes compare the two row by row by index, so both tables
''' must keep the same row count and order. Saving requires the percentages to sum to about 100. It
''' sends only the changed rows to the web service, then copies every row's value into
''' frmCP_CentroCusto.tbCCusto.
''' </summary>
Public Class frmCP_CentroCustoRateio

    Dim tbCCusto As New DataTable
    ''' <summary>
    ''' Baseline for change detection, filled only after a successful load; later reloads of
    ''' tbCCusto do not refresh it.
    ''' </summary>
    Dim tbCCustoCopia As New DataTable
    ''' <summary>
    ''' Holds one row per store and cost-center code with summed sales; navFaturamento_LinkClicked
    ''' overwrites those sums in place with percentages.
    ''' </summary>
    Dim tbFaturamento As New DataTable

    Private Sub frmCP_CentroCustoRateio_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On a failed load the form is disposed before the snapshot is taken, so no other handler
        ' runs against empty tables.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        ' DataTable.Copy duplicates schema and rows, so grid edits to tbCCusto leave this baseline
        ' untouched.
        tbCCustoCopia = tbCCusto.Copy

    End Sub

    ''' <summary>
    ''' Builds the select description for cp_ccusto with loja.fantasia, ordered by descricao, and
    ''' runs it on the server. Because of the inner join, rows whose cod_loja has no loja match are
    ''' not returned. Returns False after reporting an empty result or an exception.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        Call tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        Call tabelas_SELECT_inserirtabela(tb_tabelas, "cp_ccusto", "cp_ccusto", 0)

        Call tabelas_SELECT_inserircampos(tb_campos, "cp_ccusto", "cp_ccusto.codigo")
        Call tabelas_SELECT_inserircampos(tb_campos, "cp_ccusto", "cp_ccusto.cod_loja")
        Call tabelas_SELECT_inserircampos(tb_campos, "cp_ccusto", "cp_ccusto.descricao")
        Call tabelas_SELECT_inserircampos(tb_campos, "cp_ccusto", "cp_ccusto.vlrateio")
        Call tabelas_SELECT_inserircampos(tb_campos, "cp_ccusto", "loja.fantasia")

        Call tabelas_SELECT_inserirjoin(tb_join, "cp_ccusto", "inner join loja on cp_ccusto.cod_loja=loja.codigo")

        Call tabelas_SELECT_inserirorder(tb_order, "cp_ccusto", "cp_ccusto.descricao")

        tbCCusto.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0), which replaces the instance created on the
            ' line before.
            If wc_tipoacesso = "D" Then

                tbCCusto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)

            Else

                Dim obj_select As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_select = criar_obj_web(0)

                tbCCusto = obj_select.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)

            End If

            fechar_aguardando()

            ' An empty result is treated as a failure and shows the same message as an unreachable
            ' server.
            If tb_Vazia(tbCCusto) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            ' Rebinding is needed because tbCCusto now refers to the table object the service
            ' returned, not the one bound before.
            RelacaorateioBindingSource.DataSource = tbCCusto

            Return True

        Catch ex As Exception

            ' The normal close of the wait indicator is skipped when an exception is thrown, so it
            ' is closed here as well.
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Sums vlliquido per cod_loja and cp_ccusto.codigo for sales dated between the two bounds,
    ''' both inclusive. If one store has two cost centers, the join counts that store's sales under
    ''' each of them.
    ''' </summary>
    Public Function carrega_faturamento(wd_inicio As Date, wd_final As Date) As Boolean

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        Call tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        Call tabelas_SELECT_inserirtabela(tb_tabelas, "venda_cabec", "venda_cabec", 0)

        Call tabelas_SELECT_inserircampos(tb_campos, "venda_cabec", "sum(vlliquido) as total_venda")
        Call tabelas_SELECT_inserircampos(tb_campos, "venda_cabec", "venda_cabec.cod_loja")
        Call tabelas_SELECT_inserircampos(tb_campos, "venda_cabec", "cp_ccusto.codigo")

        Call tabelas_SELECT_inserirjoin(tb_join, "venda_cabec", "inner join cp_ccusto on venda_cabec.cod_loja=cp_ccusto.cod_loja")

        Call tabelas_SELECT_inserirwhere(tb_where, "venda_cabec", "dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tb_where, "venda_cabec", "dtvenda", "Date", 0, wd_final, "", 0, False, "<=")

        Call tabelas_SELECT_inserirgroup(tb_group, "venda_cabec", "venda_cabec.cod_loja")
        Call tabelas_SELECT_inserirgroup(tb_group, "venda_cabec", "cp_ccusto.codigo")

        tbFaturamento.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbFaturamento = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)

            Else

                Dim obj_select As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_select = criar_obj_web(0)

                tbFaturamento = obj_select.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)

            End If

            fechar_aguardando()

            If tb_Vazia(tbFaturamento) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' EndEdit commits a cell still being edited in the grid, so it counts. The loop stops at the
    ''' first row whose vlrateio differs from the snapshot row at the same index.
    ''' </summary>
    Public Function verifica_alteracao() As Boolean

        RelacaorateioBindingSource.EndEdit()

        Dim wl_ret As Boolean = False
        Dim wn_ind As Integer

        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            With tbCCusto.Rows(wn_ind)

                If .Item("vlrateio") <> tbCCustoCopia.Rows(wn_ind).Item("vlrateio") Then

                    wl_ret = True
                    Exit For

                End If

            End With

        Next

        Return wl_ret

    End Function

    ''' <summary>
    ''' Commits pending grid edits, then adds up every row's vlrateio into a Single.
    ''' </summary>
    Public Function somatoria_percentual() As Boolean

        RelacaorateioBindingSource.EndEdit()

        Dim wl_ret As Boolean = False
        Dim wn_ind As Integer

        Dim wn_total As Single = 0

        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            With tbCCusto.Rows(wn_ind)

                wn_total += .Item("vlrateio")

            End With

        Next

        ' Single accumulation of two-decimal shares rarely lands exactly on 100, so any total from
        ' 99.99 to 100.01 is accepted. Three shares of 33.33 sum to 99.99 and pass.
        If wn_total >= 99.99 And wn_total <= 100.01 Then wl_ret = True

        Return wl_ret

    End Function

    ''' <summary>
    ''' Asks for a period, loads sales per cost center, and turns each sum into its percentage of
    ''' the grand total, rounded to two decimals. It writes these into vlrateio and pushes any
    ''' rounding difference onto the largest share. Nothing is saved here.
    ''' </summary>
    Private Sub navFaturamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFaturamento.LinkClicked

        If GridView1.RowCount = 0 Then Exit Sub

        stPegaData.confirma = False
        stPegaData.titulo = "Período de Faturamento"

        frmPegaData.ShowDialog()

        ' Stops here if the date dialog was cancelled, because stPegaData.confirma stays False.
        If Not stPegaData.confirma Then Exit Sub

        If Not carrega_faturamento(stPegaData.inicio, stPegaData.final) Then Exit Sub

        Dim wn_ind, wn_ind2 As Integer

        Dim wn_totalforaloja As Double = 0

        For wn_ind = 0 To tbFaturamento.Rows.Count - 1

            With tbFaturamento.Rows(wn_ind)

                ' Grand total across every returned row, used as the denominator below.
                wn_totalforaloja += .Item("total_venda")

            End With

        Next

        For wn_ind = 0 To tbFaturamento.Rows.Count - 1

            With tbFaturamento.Rows(wn_ind)

                ' With sums of 600 and 400 the total is 1000, giving 60.00 and 40.00.
                .Item("total_venda") = Math.Round(.Item("total_venda") * 100 / wn_totalforaloja, 2)

            End With

        Next

        tbFaturamento.AcceptChanges()

        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            With tbCCusto.Rows(wn_ind)

                ' Every share is zeroed first, so cost centers with no sales in the period end at
                ' 0 rather than keeping their old value.
                .Item("vlrateio") = 0

            End With

        Next

        For wn_ind = 0 To tbFaturamento.Rows.Count - 1

            For wn_ind2 = 0 To tbCCusto.Rows.Count - 1

                With tbCCusto.Rows(wn_ind2)

                    ' Rows are matched by codigo, since the sales table and tbCCusto have
                    ' different row orders.
                    If tbFaturamento.Rows(wn_ind).Item("codigo") = .Item("codigo") Then

                        .Item("vlrateio") = tbFaturamento.Rows(wn_ind).Item("total_venda")

                    End If

                End With

            Next

        Next

        ' AcceptChanges only resets row states; the snapshot comparison still sees these new
        ' values as changes to save.
        tbCCusto.AcceptChanges()

        'aqui devo verificar se a somatoria do rateio fica com 100, se nao estiver,  eu preciso arrumar
        Dim wn_total As Single = 0
        Dim wn_ajuste As Single = 0

        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            With tbCCusto.Rows(wn_ind)

                wn_total += .Item("vlrateio")

            End With

        Next

        ' The rounding remainder goes entirely onto the row with the largest share (the first one
        ' in description order on a tie). For example, 33.33 × 3 = 99.99 adds 0.01 to row 0.
        If wn_total <> 100 Then

            Dim wn_linha As Integer = 0

            For wn_ind = 1 To tbCCusto.Rows.Count - 1

                If tbCCusto.Rows(wn_ind).Item("vlrateio") > tbCCusto.Rows(wn_linha).Item("vlrateio") Then wn_linha = wn_ind

            Next

            ' A total of 100.01 gives an adjustment of -0.01.
            wn_ajuste = (100 - wn_total)
            tbCCusto.Rows(wn_linha).Item("vlrateio") += wn_ajuste

            tbCCusto.AcceptChanges()

        End If

    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: sum check, then change check, then save. The form closes
    ''' only when salvar_alteracoes returns True.
    ''' </summary>
    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked

        If GridView1.RowCount = 0 Then Exit Sub

        If Not somatoria_percentual() Then mensagem("Atenção!", "Somatória de participação no rateio deve ser 100%.") : Exit Sub

        If verifica_alteracao() Then

            If salvar_alteracoes() Then Me.Dispose()

        Else

            mensagem("Atenção!", "Não foram feitas alterações para salvar.")

        End If

    End Sub

    ''' <summary>
    ''' Packs the codigo and vlrateio of each row that differs from the snapshot into a "rateio"
    ''' table and sends it to frmCP_CentroCusto_Salvar. On success it mirrors the values into
    ''' frmCP_CentroCusto.
    ''' </summary>
    Public Function salvar_alteracoes() As Boolean

        Dim wn_ind, wn_ind2 As Integer
        Dim wl_ret As Boolean = True

        Dim tb_retorno As New DataTable

        Dim wtb_relacao As New DataTable("rateio")

        wtb_relacao.Columns.Add("codigo", GetType(Integer))
        wtb_relacao.Columns.Add("vlrateio", GetType(Single))

        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            With tbCCusto.Rows(wn_ind)

                If .Item("vlrateio") <> tbCCustoCopia.Rows(wn_ind).Item("vlrateio") Then

                    wtb_relacao.Rows.Add()
                    wtb_relacao.Rows(wtb_relacao.Rows.Count - 1).Item("codigo") = tbCCusto.Rows(wn_ind).Item("codigo")
                    wtb_relacao.Rows(wtb_relacao.Rows.Count - 1).Item("vlrateio") = tbCCusto.Rows(wn_ind).Item("vlrateio")

                End If

            End With

        Next

        wtb_relacao.AcceptChanges()

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tb_retorno = WebServiceLocal.frmCP_CentroCustoRateio_Salvar(wn_wregcliente, wtb_relacao)

            Catch ex As Exception

                ' The exception is only flagged here; the message is shown after Finally has
                ' closed the wait indicator.
                wl_ret = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim Obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Obj = criar_obj_web(0)

                tb_retorno = Obj.frmCP_CentroCustoRateio_Salvar(wn_wregcliente, wtb_relacao)

            Catch ex As Exception

                wl_ret = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If Not wl_ret Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Return False

        ' The service replies with a table whose first row carries a vf success flag and a
        ' mensagem shown when vf is False.
        If tb_retorno.Rows(0).Item("vf") = False Then erro_comum(tb_retorno.Rows(0).Item("mensagem")) : Return False

        'Atualizando centro de custo
        For wn_ind = 0 To tbCCusto.Rows.Count - 1

            ' Every row's percentage is copied into the other form's table by matching codigo, not
            ' just the rows that were sent, and AcceptChanges then marks them unchanged there.
            For wn_ind2 = 0 To frmCP_CentroCusto.tbCCusto.Rows.Count - 1

                With frmCP_CentroCusto.tbCCusto.Rows(wn_ind2)

                    If tbCCusto.Rows(wn_ind).Item("codigo") = .Item("codigo") Then

                        .Item("vlrateio") = tbCCusto.Rows(wn_ind).Item("vlrateio")

                    End If

                End With

            Next

        Next

        frmCP_CentroCusto.tbCCusto.AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Asks for confirmation only when vlrateio values differ from the snapshot; otherwise the form
    ''' closes at once.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        If verifica_alteracao() Then

            If confirma("Sair", "Deseja sair sem salvar alterações ?") Then Me.Dispose() : Exit Sub

        Else

            Me.Dispose()

        End If

    End Sub

End Class
