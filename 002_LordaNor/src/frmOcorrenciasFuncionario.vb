''' <summary>
''' Shows one employee's occurrences for a date range in a grid and opens add, edit, delete and
''' print actions on them. On load the range is set from primeiro_dia and ultimo_dia of today, and
''' filtra_consulta runs; the search button runs it again. filtra_consulta fills descriptor tables
''' for a SELECT, sends them to a local service or a web service client depending on wc_tipoacesso,
''' and binds the result. The employee comes from the shared stFuncionario, whose operacao is set to
''' "I" or "A" before the maintenance dialog opens.
''' </summary>
Public Class frmOcorrenciasFuncionario
    ''' <summary>
    ''' Each successful query replaces this table, and the delete action works on it.
    ''' </summary>
    Public tbOcorrencias As New DataTable
    Private Sub frmOcorrenciasFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Ocorrências do Funcionário: " + stFuncionario.nome
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        filtra_consulta()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtra_consulta()
    End Sub
    Public Function filtra_consulta() As Boolean
        ' Clearing the old table empties the grid bound to it, so a failed query leaves an empty
        ' grid rather than stale rows.
        tbOcorrencias.Rows.Clear()
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")
        ' The six descriptor tables must be prepared here before any insert call adds rows to
        ' them.
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "func_ocorrencias", "func_ocorrencias", 0)

        tabelas_SELECT_inserircampos(tb_campos, "func_ocorrencias", "func_ocorrencias.*")
        ' Adds the joined type description under the alias descricao_tipo.
        tabelas_SELECT_inserircampos(tb_campos, "func_ocorrencias", "func_tipoocorrencia.descricao as descricao_tipo")

        tabelas_SELECT_inserirjoin(tb_join, "func_ocorrencias", "inner join func_tipoocorrencia on func_ocorrencias.cod_tipo=func_tipoocorrencia.codigo")

        ' Filters on the employee code, then bounds dtinicio by both pickers inclusively with >=
        ' and <=.
        tabelas_SELECT_inserirwhere(tb_where, "func_ocorrencias", "codfunc", "Int", stFuncionario.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tb_where, "func_ocorrencias", "dtinicio", "Date", 0, dtInicio.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tb_where, "func_ocorrencias", "dtinicio", "Date", 0, dtFinal.DateTime, "", 0, False, "<=")
        tabelas_SELECT_inserirorder(tb_order, "func_ocorrencias", "dtinicio")

        Try
            exibir_aguardando()
            ' "D" calls the local service directly; any other value builds a web client through
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbOcorrencias = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim nvWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nvWS = criar_obj_web(0)
                tbOcorrencias = nvWS.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If
            fechar_aguardando()
            ' An empty result counts as failure, so the binding is not updated and an error is
            ' shown.
            If tb_Vazia(tbOcorrencias) = True Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            FuncexibeocorrenciasBindingSource.DataSource = tbOcorrencias
            Return True
        Catch ex As Exception
            ' Closes the wait indicator on the error path as well.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        stFuncionario.operacao = "I"
        frmOcorrenciaManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Edit and delete both need a valid selected row in GridView1.
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        stFuncionario.operacao = "A"
        frmOcorrenciaManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        ' Deletes the grid's current row from func_ocorrencias, passing chave and descricao as
        ' column names.
        excluir_registro(tbOcorrencias, wn_linhadev(Me.GridView1), "func_ocorrencias", "chave", "descricao", Me.GridView1, True)
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title joins the form caption with the formatted start and end dates.
        botao_imprimir(Me.GridControl1, Me.GridView1, Me.Text + " - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
