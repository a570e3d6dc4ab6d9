''' <summary>
''' Shows the individual earnings and deductions entries (func_pdfuncionario rows) for one
''' earnings/deductions code and date range, grouped by store in a grid. On load it copies the
''' period and code from frmGraficoDespesasFuncionarios and picks the grouping column from that
''' form's option. It then loads the store list and then the detail rows, and disposes itself if
''' either load fails. Each load calls a local routine or a SOAP client, depending on wc_tipoacesso.
''' Rows marked as deductions have their value negated so sums net them against earnings.
''' </summary>
Public Class frmGraficoDespesasFuncionariosDetalhe
    ''' <summary>
    ''' Store list bound to LojaBindingSource and replaced on each call to carrega_dataset.
    ''' </summary>
    Dim tbLojas As New DataTable
    ''' <summary>
    ''' Detail rows shown in the grid; after loading, the value of each deduction row has its sign
    ''' flipped.
    ''' </summary>
    Dim tbPD As New DataTable

    ''' <summary>
    ''' Public, but Load overwrites them from the parent form, so values set before showing the form
    ''' are replaced.
    ''' </summary>
    Public wd_dtinicio, wd_dtfinal As Date
    Public wn_codigopd As Integer
    Private Sub frmGraficoDespesasFuncionariosDetalhe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The saved layout is restored first, and ClearGrouping then drops any grouping it held,
        ' so the store grouping chosen below always applies.
        carregar_layout_grid(GridView1, Me.Name)

        wd_dtinicio = frmGraficoDespesasFuncionarios.wd_dtinicio
        wd_dtfinal = frmGraficoDespesasFuncionarios.wd_dtfinal
        wn_codigopd = frmGraficoDespesasFuncionarios.wn_codigopd

        GridView1.ClearGrouping()
        ' An option value of 1 groups by working store; any other value groups by registration
        ' store.
        If frmGraficoDespesasFuncionarios.optUsarLoja.EditValue = 1 Then
            GridView1.Columns("cod_lojatrabalho").Group()
        Else
            GridView1.Columns("cod_lojaregistro").Group()
        End If

        ' Stores load before details; a failure in either closes the form from inside Load.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        If carrega_detalhes() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the routine directly; otherwise the call goes through the client returned
            ' by criar_obj_web(0), which replaces the freshly created instance.
            If wc_tipoacesso = "D" Then
                tbLojas = dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                client = criar_obj_web(0)
                tbLojas = client.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty store list counts as a failure, so Load closes the form.
            If tb_Vazia(tbLojas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLojas

            Return True
        Catch ex As Exception
            ' Closes the wait indicator also when the call throws, before the message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carrega_detalhes() As Boolean
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' Creates the six descriptor tables that the helper calls below fill and
        ' select_tabelas_padrao_unica consumes.
        Call tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        '1) Definir tabelas usadas na pesquisa
        Call tabelas_SELECT_inserirtabela(tbtabelas, "func_pdfuncionario", "func_pdfuncionario", 0)
        '2) Definir campos que irão compor o resultado
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "func_pdfuncionario.*")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "func_pd.descricao as descricao_pd")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "func_pd.pd")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "func_tipopd.descricao as descricao_tipopd")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "nome")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "cod_lojaregistro")
        Call tabelas_SELECT_inserircampos(tbcampos, "func_pdfuncionario", "cod_lojatrabalho")
        '3) Definir Juncoes (joins) entre as tabelas, se necessário
        Call tabelas_SELECT_inserirjoin(tbjoin, "func_pdfuncionario", "inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "func_pdfuncionario", "inner join func_tipopd on func_pd.cod_tipopd=func_tipopd.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "func_pdfuncionario", "inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo")
        '4) Definir condições de pesquisa, se necessário
        Call tabelas_SELECT_inserirwhere(tbwhere, "func_pdfuncionario", "vencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tbwhere, "func_pdfuncionario", "vencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")
        ' Filters on the code taken from the parent form, passed in the integer slot.
        Call tabelas_SELECT_inserirwhere(tbwhere, "func_pdfuncionario", "func_pd.codigo", "Int", wn_codigopd, Today, "", 0, False, "=")
        '5) Definir o campo de ordenação
        Call tabelas_SELECT_inserirorder(tborder, "func_pdfuncionario", "vencimento")

        tbPD.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPD = select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                client = criar_obj_web(0)
                tbPD = client.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()
            ' If tb_Vazia reports no rows, an error is shown and the form closes.
            If tb_Vazia(tbPD) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            FuncpdfuncionarioexibeBindingSource.DataSource = tbPD

            ' A row with pd "D" and valor 150 becomes -150, so summing the column gives earnings
            ' minus deductions.
            For n = 0 To tbPD.Rows.Count - 1
                With tbPD.Rows(n)
                    If .Item("pd") = "D" Then .Item("valor") = .Item("valor") * (-1)
                End With
            Next
            ' Marks the sign-flipped rows as unchanged so the flip is not left as a pending edit.
            tbPD.AcceptChanges()
            ' Groups start collapsed, showing one line per store until expanded.
            GridView1.CollapseAllGroups()
            GridView1.RefreshEditor(True)
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title carries the same period used in the query.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Proventos/Descontos Geral Detalhado - Período de " + format_data(wd_dtinicio) + " até " + format_data(wd_dtfinal), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saved under the form name, the key Load uses to restore the layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under the form name, the same key used when saving and
        ' restoring.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
