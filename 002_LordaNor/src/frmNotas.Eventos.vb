Partial Public Class frmNotas

    Private Sub cmdExcluirLanca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLanca.ItemClick
        ' The focused row is checked first; excluir_lancamento gets the grid, the table name
        ' cp_nota and the related tables cp_titulo and cp_notapedido.
        If Not linha_valida(GridView1) Then Exit Sub
        ' The bill's instalments and its purchase order links go with it.
        excluir_lancamento(tbCPNota, GridView1, "cp_nota", "nota", "cp_titulo", "cp_notapedido")
    End Sub

    Private Sub cmdOutroAno_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOutroAno.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Nothing is sent if the user declines; the code comes from the focused row of tbCPNota.
        If Not confirma("Duplicar", "Duplicar este lançamento para o ano seguinte ?") Then Exit Sub
        Dim wn_codigo As Integer = tbCPNota.Rows(wn_linhadev(GridView1))("codigo")
        Dim tb_vf As New DataTable
        Try
            exibir_aguardando()
            ' Access type "D" calls the in-process service, and any other value goes through the
            ' SOAP client from criar_obj_web(0). Both return a table whose first row holds vf and
            ' mensagem.
            If wc_tipoacesso = "D" Then
                tb_vf = WebServiceLocal.frmNotasDuplicarAno(wn_wregcliente, wn_codigo)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb_vf = svc.frmNotasDuplicarAno(wn_wregcliente, wn_codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' The result must have at least one row. A false vf shows the server's own message.
        If tb_vf.Rows(0)("vf") = False Then
            erro_comum(tb_vf.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The grid is not reloaded, so the duplicated entry appears only after a new search.
        mensagem("Duplicar", "Lançamento duplicado com sucesso.")
    End Sub

    Private Sub cmdConferidoRetaguarda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConferidoRetaguarda.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' A single selected row is toggled without asking.
        If GridView1.SelectedRowsCount > 1 Then
            If Not confirma("Conferido Retaguarda", "Pode alterar status de conferência de " & GridView1.SelectedRowsCount.ToString & " lançamentos ?") Then Exit Sub
        End If

        Dim tbListaNotas As New DataTable("listanotas")
        tbListaNotas.Columns.Add("codigo", GetType(Integer))
        tbListaNotas.Columns.Add("novostatus", GetType(Integer))
        ' Loops over grid row handles and maps each selected one to its tbCPNota row. Status 0
        ' becomes 1 and any other status becomes 0; for example, rows with 0 and 2 are sent as 1
        ' and 0.
        For i = 0 To GridView1.RowCount - 1
            If Not GridView1.IsRowSelected(i) Then Continue For
            With tbCPNota.Rows(GridView1.GetDataSourceRowIndex(i))
                tbListaNotas.Rows.Add(.Item("codigo"), IIf(.Item("cod_statusconferencia") = 0, 1, 0))
            End With
        Next
        ' With nothing selected, the server is not called.
        If tbListaNotas.Rows.Count = 0 Then Exit Sub

        Dim tb_vf As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_vf = WebServiceLocal.frmNotas_Alterar_StatusConferencia_Multiplo(wn_wregcliente, tbListaNotas)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb_vf = svc.frmNotas_Alterar_StatusConferencia_Multiplo(wn_wregcliente, tbListaNotas)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        If tb_vf.Rows(0)("vf") = False Then
            erro_comum(tb_vf.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' After the server accepts, the new statuses are copied into the matching local rows.
        ' AcceptChanges keeps them from looking like pending edits.
        For Each rw As DataRow In tbListaNotas.Rows
            For Each rwNota As DataRow In tbCPNota.Rows
                If rwNota("codigo") = rw("codigo") Then rwNota("cod_statusconferencia") = rw("novostatus")
            Next
        Next
        tbCPNota.AcceptChanges()
    End Sub

    Private Sub cmdFornecedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFornecedor.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Entries with no supplier (DBNull) open nothing.
        If IsDBNull(tbCPNota.Rows(wn_linhadev(GridView1))("cod_fornecedor")) Then Exit Sub
        stFornecedor.codigo = tbCPNota.Rows(wn_linhadev(GridView1))("cod_fornecedor")
        stFornecedor.mostrarbotaosalvar = True
        ' Disposing the default instance first makes ShowDialog open a freshly built form that
        ' reads stFornecedor anew.
        frmFornecedorManutencao.Dispose()
        frmFornecedorManutencao.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' Layouts are stored under the form's name, so the save and delete buttons act on the same
        ' entry.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick, cmdSair2.ItemClick
        ' Both exit buttons close the form by disposing it.
        Me.Dispose()
    End Sub

End Class
