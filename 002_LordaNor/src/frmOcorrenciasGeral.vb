''' <summary>
''' Lists employee occurrences in a date range for one store, picked either as the store the
''' employee works at or the store that registered the occurrence. Load restores the saved grid
''' layout, fetches the store list and sets a default store and date range. The search button
''' describes a SELECT in six DataTables and sends it to WebServiceLocal or to a SOAP client,
''' depending on wc_tipoacesso. Results are bound to the grid, which can be printed with the period
''' in its title, and the grid layout can be saved or deleted under the form's name.
''' </summary>
Public Class frmOcorrenciasGeral
    Private tbLojas As New DataTable
    ''' <summary>
    ''' The grid's binding keeps the table it was given, so the Rows.Clear in the search empties the
    ''' displayed grid before a new table is fetched.
    ''' </summary>
    Private tbOcorrencias As New DataTable
    Private Sub frmOcorrenciasGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        radioLoja.EditValue = 1
        ' On failure the form is disposed and Load stops, so no default store or dates are set.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Row 0 is read only after carrega_dataset returned True, which needs tb_Vazia not to have
        ' flagged the store table.
        LookUpEdit2.EditValue = tbLojas.Rows(0).Item("codigo")

        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)
    End Sub
    ''' <summary>
    ''' Returns False after showing an error for an empty result or any exception, and the waiting
    ''' indicator is closed on every path.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' "D" routes the call to WebServiceLocal, and any other value goes through the SOAP
            ' client from Rotinas.criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim myWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myWS = Rotinas.criar_obj_web(0)
                tbLojas = myWS.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbLojas) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLojas
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoins As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        ' The six tables must be created by tabelas_SELECT_criar before the insert helpers add
        ' rows to them.
        Rotinas.tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoins, tbWhere, tbOrder, tbGroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbTabelas, "func_ocorrencias", "func_ocorrencias", 0)
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "func_ocorrencias", "func_ocorrencias.*")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "func_ocorrencias", "func_tipoocorrencia.descricao as descricao_tipo")

        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "func_ocorrencias", "nome")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "func_ocorrencias", "cod_lojaregistro")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "func_ocorrencias", "cod_lojatrabalho")

        Rotinas.tabelas_SELECT_inserirjoin(tbJoins, "func_ocorrencias", "inner join func_tipoocorrencia on func_ocorrencias.cod_tipo=func_tipoocorrencia.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoins, "func_ocorrencias", "inner join func_cadastro on func_ocorrencias.codfunc=func_cadastro.codigo")

        ' Both bounds are inclusive and apply to dtinicio, so an occurrence is matched by its
        ' start date alone.
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "func_ocorrencias", "dtinicio", "Date", 0, dtInicio.DateTime, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "func_ocorrencias", "dtinicio", "Date", 0, dtFinal.DateTime, "", 0, False, "<=")

        ' With 1, the Load default, and store 3 picked, the filter is cod_lojatrabalho = 3. Any
        ' other value filters on cod_lojaregistro instead.
        If radioLoja.EditValue = 1 Then
            Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "func_ocorrencias", "cod_lojatrabalho", "Int", LookUpEdit2.EditValue, Today, "", 0, False, "=")
        Else
            Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "func_ocorrencias", "cod_lojaregistro", "Int", LookUpEdit2.EditValue, Today, "", 0, False, "=")
        End If

        Rotinas.tabelas_SELECT_inserirorder(tbOrder, "func_ocorrencias", "dtinicio")

        tbOcorrencias.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbOcorrencias = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoins, tbOrder, tbGroup)
            Else
                Dim myWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myWS = Rotinas.criar_obj_web(0)
                tbOcorrencias = myWS.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoins, tbOrder, tbGroup)
            End If
            Rotinas.fechar_aguardando()
            ' On an empty result the grid stays empty, because the table bound earlier was cleared
            ' above.
            If Rotinas.tb_Vazia(tbOcorrencias) Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            FuncexibeocorrenciasBindingSource.DataSource = tbOcorrencias

            GridView1.CollapseAllGroups()
            GridView1.RefreshEditor(True)

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The title shows the period with both dates formatted by Rotinas.format_data.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Ocorrências Geral - Período de " & Rotinas.format_data(dtInicio.DateTime) & " até " & Rotinas.format_data(dtFinal.DateTime), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under Me.Name, the same key that Load reads and cmdExcluirLayout
        ' deletes.
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
