Partial Public Class frmProvisoes

    ''' <summary>
    ''' Loads the provisions into tbCPNota: one entry by its code when wn_codigo is not 0,
    ''' otherwise by the launch period and group filters on screen.
    ''' </summary>
    Function carrega_lancamento(wn_codigo As Integer) As Boolean
        ' The six DataTables together describe one SELECT: tables, fields, joins, filters,
        ' ordering and grouping. tabelas_SELECT_criar is called on all of them before any inserir
        ' helper adds rows, and select_tabelas_padrao_unica later turns them into the result
        ' table.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "cp_provisaocab", "cp_provisaocab", 0)
        tabelas_SELECT_inserircampos(campos, "cp_provisaocab", "cp_provisaocab.*")
        tabelas_SELECT_inserircampos(campos, "cp_provisaocab", "cp_ccusto.descricao as ccusto_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_provisaocab", "cp_grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_provisaocab", "cp_subgrupo.descricao as subgrupo_descricao")
        ' These are inner joins, so a provision whose cost centre, group or subgroup code has no
        ' matching row in those tables is left out of the result.
        tabelas_SELECT_inserirjoin(join, "cp_provisaocab", "inner join cp_ccusto on cp_provisaocab.cod_ccusto=cp_ccusto.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_provisaocab", "inner join cp_grupo on cp_provisaocab.cod_grupo=cp_grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_provisaocab", "inner join cp_subgrupo on cp_provisaocab.cod_subgrupo=cp_subgrupo.codigo")

        ' A nonzero code ignores the period and group options entirely. With 0 and both options
        ' off, no where row is added, so every provision is loaded.
        If wn_codigo <> 0 Then
            tabelas_SELECT_inserirwhere(where, "cp_provisaocab", "cp_provisaocab.codigo", "Int", wn_codigo, Today, "", 0, False, "=")
        Else
            If radioEmissao.EditValue = 1 Then
                ' Both ends go through data_sem_hora, so dtlanca is bounded from the first date to
                ' the second date inclusive.
                tabelas_SELECT_inserirwhere(where, "cp_provisaocab", "cp_provisaocab.dtlanca", "Date", 0, data_sem_hora(dtEmissao1.DateTime), "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(where, "cp_provisaocab", "cp_provisaocab.dtlanca", "Date", 0, data_sem_hora(dtEmissao2.DateTime), "", 0, False, "<=")
            End If
            If radioGrupo.EditValue = 1 Then
                tabelas_SELECT_inserirwhere(where, "cp_provisaocab", "cp_provisaocab.cod_grupo", "Int", lookGrupo.EditValue, Today, "", 0, False, "=")
            End If
        End If
        tabelas_SELECT_inserirorder(order, "cp_provisaocab", "cp_provisaocab.dtlanca")

        ' tbCPNota is emptied before the request, so a failed request leaves no rows from the
        ' previous search in it.
        tbCPNota.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal in-process, and any other value calls the same
            ' method on the SOAP client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCPNota = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim objweb As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbCPNota = objweb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' The call returns a new table object, so the binding source must be pointed at it
            ' again or the grid would keep showing the old one.
            ConsultaprovisaoBindingSource.DataSource = tbCPNota
            Return True
        Catch ex As Exception
            ' An exception skips the close inside the Try, so the wait indicator is closed here
            ' too before the error text is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Passing 0 selects filter mode, so the period and group options on screen decide what is
        ' loaded.
        carrega_lancamento(0)
        GridView1.Focus()
    End Sub

    Private Sub cmdExcluirLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLancamento.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' The provision's instalments go with it.
        excluir_lancamento(tbCPNota, GridView1, "cp_provisaocab", "obs", "cp_provisaodet")
    End Sub

    ''' <summary>
    ''' Copies the focused provision: with 0 into the next year of the same cost centre, otherwise
    ''' into the cost centre given with the same dates.
    ''' </summary>
    Function duplicar_provisao(wn_centrocusto As Integer) As Boolean
        ' wn_linhadev gives the tbCPNota row index for the focused grid row, and that row's codigo
        ' identifies the provision sent to the server.
        Dim wn_codigo As Integer = tbCPNota.Rows(wn_linhadev(GridView1))("codigo")
        Dim tb_vf As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The server answers with a table whose first row carries vf, a success flag, and
                ' mensagem, the reason for a refusal.
                tb_vf = WebServiceLocal.frmProvisoesDuplicarAno(wn_wregcliente, wn_codigo, wn_centrocusto)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb_vf = svc.frmProvisoesDuplicarAno(wn_wregcliente, wn_codigo, wn_centrocusto)
            End If
            fechar_aguardando()
        Catch ex As Exception
            ' Here a connection failure shows a fixed message instead of the exception text,
            ' unlike carrega_lancamento.
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End Try
        ' A refusal by the server is not an exception. It arrives as vf False and is reported with
        ' the server's own message.
        If tb_vf.Rows(0)("vf") = False Then
            erro_comum(tb_vf.Rows(0)("mensagem"))
            Return False
        End If
        ' The grid is not reloaded here, so the copy appears only after the next search.
        mensagem("Duplicar", "Provisão duplicada com sucesso.")
        Return True
    End Function

    Private Sub cmdOutroAno_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOutroAno.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Duplicar", "Duplicar esta provisão para o ano seguinte ?") Then Exit Sub
        ' Passing 0 asks for the copy into the next year of the same cost centre.
        duplicar_provisao(0)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is stored under this form's name.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
