''' <summary>
''' A configurable maintenance grid: the shared stFormulario settings choose the table, sort fields,
''' title and which features appear. The form loads the main table, plus an optional status table
''' and marketplace parameters. When wc_tipoacesso is "D" it loads them through local functions, and
''' otherwise through the web service client. Include and alter fill shared globals
''' (stFormulario.codigo, descricao, wc_operacao, wl_confirma) before opening
''' frmCadastroPadraoManutencao modally, and reload only when wl_confirma comes back True.
''' Reordering and status changes call server helpers and then refresh either the whole grid or just
''' the affected row.
''' </summary>
Public Class frmCadastroPadrao
    ''' <summary>
    ''' Main rows shown in GridControl1; each load replaces this table.
    ''' </summary>
    Dim tbPadrao As New DataTable
    Dim tbStatus As New DataTable
    Dim tbParametrosMarketplace As New DataTable

    Private Sub frmCadastroPadrao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fraOrdem.Visible = stFormulario.temordem
        ' On a failed load the form disposes itself and skips the rest. The title is set only
        ' afterwards because carrega_dataset may overwrite stFormulario.titulo from the
        ' marketplace parameters.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        GridView1.Columns("ativo").Visible = stFormulario.temstatusativo
        navStatus.Visible = stFormulario.temstatusativo
        Me.Text = stFormulario.titulo
    End Sub

    ''' <summary>
    ''' Returns True only when the main table has rows, and, when temstatusativo is set, the status
    ''' table has rows too. Any exception closes the wait indicator, shows its message and returns
    ''' False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim wc_campoordem As String = ""
        tbPadrao.Rows.Clear()
        tbStatus.Rows.Clear()
        tbParametrosMarketplace.Clear()
        Try
            ' Builds the sort clause; for example, campoorder1 "ordem" and campoorder2 "descricao"
            ' give "ordem,descricao", and two empty fields give "".
            If stFormulario.campoorder1 <> "" Then
                wc_campoordem = stFormulario.campoorder1
            End If
            If stFormulario.campoorder2 <> "" Then
                wc_campoordem = wc_campoordem & "," & stFormulario.campoorder2
            End If
            exibir_aguardando()
            ' "D" uses the local loader functions; any other value goes through the client
            ' returned by criar_obj_web(0). Both branches request the same three tables.
            If wc_tipoacesso = "D" Then
                tbPadrao = carrega_cadastro_padrao(wn_wregcliente, stFormulario.tabela_sql, wc_campoordem)
                If stFormulario.temstatusativo = True Then
                    tbStatus = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                End If
                If stFormulario.padraomarketplace = True Then
                    ' Mid takes the first eight characters, so parameters are fetched only for
                    ' tables whose name starts with "mp_atrib".
                    If Mid(stFormulario.tabela_sql, 1, 8) = "mp_atrib" Then
                        tbParametrosMarketplace = carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                    End If
                End If
            Else
                Dim wobjws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                wobjws = criar_obj_web(0)
                tbPadrao = wobjws.carrega_cadastro_padrao(wn_wregcliente, stFormulario.tabela_sql, wc_campoordem)
                If stFormulario.temstatusativo = True Then
                    tbStatus = wobjws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                End If
                If stFormulario.padraomarketplace = True Then
                    If Mid(stFormulario.tabela_sql, 1, 8) = "mp_atrib" Then
                        tbParametrosMarketplace = wobjws.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                    End If
                End If
            End If
            fechar_aguardando()
            If tb_Vazia(tbPadrao) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If stFormulario.temstatusativo = True Then
                If tb_Vazia(tbStatus) = True Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If
            End If
            GridControl1.DataSource = tbPadrao
            If stFormulario.temstatusativo = True Then
                StatusgeralBindingSource.DataSource = tbStatus
            End If
            If stFormulario.padraomarketplace = True Then
                If Mid(stFormulario.tabela_sql, 1, 8) = "mp_atrib" Then
                    ' The title comes from the first parameters row, column "nomeatrib" plus the
                    ' two characters after the prefix; for example, tabela_sql "mp_atrib03" reads
                    ' "nomeatrib03". If the parameters table has no rows, this throws and the
                    ' catch returns False.
                    stFormulario.titulo = tbParametrosMarketplace.Rows(0)("nomeatrib" & Mid(stFormulario.tabela_sql, 9, 2))
                End If
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Moves the focused row up. It needs rows, a focused data row (handle not negative) and no
    ''' active filter, so that grid positions match the table's order.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_row_key As Integer = GridView1.FocusedRowHandle
        ' The move helper receives the focused handle; after a successful move the grid is
        ' reloaded and focus goes to wn_reg_move minus one.
        If move_para_cima_dev(tbPadrao, "codigo", "ordem", stFormulario.tabela_sql, wn_row_key) = True Then
            If carrega_dataset() = True Then
                GridView1.FocusedRowHandle = wn_reg_move - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guards as moving up, but moves the focused row down and afterwards focuses wn_reg_move
    ''' plus one.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_row_key As Integer = GridView1.FocusedRowHandle
        If move_para_baixo_dev(tbPadrao, "codigo", "ordem", stFormulario.tabela_sql, wn_row_key) = True Then
            If carrega_dataset() = True Then
                GridView1.FocusedRowHandle = wn_reg_move + 1
            End If
        End If
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0, an empty description and operation "I" tell the maintenance dialog this is a new
        ' record; wl_confirma is cleared so the grid reloads only when it comes back True.
        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I" : wl_confirma = False
        frmCadastroPadraoManutencao.ShowDialog()
        If wl_confirma = True Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' wn_linhadev converts the grid's focused row into the index of the row in tbPadrao.
        With tbPadrao.Rows(wn_linhadev(GridView1))
            stFormulario.codigo = .Item(stFormulario.campocodigo)
            stFormulario.descricao = .Item(stFormulario.campodescricao)
        End With
        ' In marketplace tables a record with an empty description is blocked from editing.
        If stFormulario.padraomarketplace = True Then
            If stFormulario.descricao = "" Then
                mensagem("Atenção!", "Este registro não pode ser alterado.")
                Exit Sub
            End If
        End If
        ' The "PRODUTOSEMPRECO" entry of the "grupo" table cannot be altered.
        If stFormulario.tabela_sql = "grupo" And tbPadrao.Rows(wn_linhadev(GridView1))("descricao") = "PRODUTOSEMPRECO" Then
            mensagem("Atenção!", "Este registro não pode ser alterado.")
            Exit Sub
        End If
        wc_operacao = "A" : wl_confirma = False
        frmCadastroPadraoManutencao.ShowDialog()
        If wl_confirma = True Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Unless podeexcluircodigo1 is set, the record with code 1 is protected from deletion.
        If stFormulario.podeexcluircodigo1 = False Then
            If linha_valida(GridView1) = False Then Exit Sub
            With tbPadrao.Rows(wn_linhadev(GridView1))
                stFormulario.codigo = .Item(stFormulario.campocodigo)
            End With
            If stFormulario.codigo = 1 Then
                mensagem("Atenção!", "Este registro não pode ser excluido.")
                Exit Sub
            End If
        End If
        If stFormulario.padraomarketplace = True Then
            If linha_valida(GridView1) = False Then Exit Sub
            stFormulario.descricao = tbPadrao.Rows(wn_linhadev(GridView1))(stFormulario.campodescricao).ToString()
            If stFormulario.descricao = "" Then
                mensagem("Atenção!", "Este registro não pode ser excluido.")
                Exit Sub
            End If
        End If
        ' excluir_registro performs the delete using the table, row index, table name, key and
        ' description fields, and the grid.
        excluir_registro(tbPadrao, wn_linhadev(GridView1), stFormulario.tabela_sql, stFormulario.campocodigo, stFormulario.campodescricao, GridView1, False)
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' Deactivating an active row is allowed only when verifica_mais_status_ativo reports that
        ' another row stays active.
        If tbPadrao.Rows(wn_linhadev(GridView1))("ativo") = True Then
            If verifica_mais_status_ativo(tbPadrao, "", 0) = False Then
                mensagem("Atenção!", "Pelo menos um registro deve ficar ativo.")
                Exit Sub
            End If
        End If

        If stFormulario.podeexcluircodigo1 = False Then
            If linha_valida(GridView1) = False Then Exit Sub
            With tbPadrao.Rows(wn_linhadev(GridView1))
                stFormulario.codigo = .Item(stFormulario.campocodigo)
            End With
            If stFormulario.codigo = 1 Then
                mensagem("Atenção!", "Este registro não pode ser alterado.")
                Exit Sub
            End If
        End If

        'se estiver inativo, vai ativar.
        Dim wl_novo_status As Boolean
        Dim wn_codigo As Integer
        With tbPadrao.Rows(wn_linhadev(GridView1))
            ' The new status is the inverse of the current one: an active row becomes inactive,
            ' and an inactive row becomes active.
            If .Item("ativo") = True Then wl_novo_status = False Else wl_novo_status = True
            wn_codigo = .Item("codigo")
        End With

        ' Set to False by any exception from the status call, in either access mode; Finally
        ' closes the wait indicator in every case.
        Dim wl_primeira_conexao As Boolean = True
        Dim wtb_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb_retorno = status_pagar_generico(wn_wregcliente, stFormulario.tabela_sql, wn_codigo, wl_novo_status)
            Catch ex As Exception
                wl_primeira_conexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobjws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                wobjws = criar_obj_web(0)
                wtb_retorno = wobjws.status_pagar_generico(wn_wregcliente, stFormulario.tabela_sql, wn_codigo, wl_novo_status)
            Catch ex As Exception
                wl_primeira_conexao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_primeira_conexao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row carries "vf" (success) and "mensagem".
        ' On failure the message is shown and the grid is left untouched.
        If wtb_retorno.Rows(0)("vf") = False Then
            erro_comum(wtb_retorno.Rows(0)("mensagem"))
        Else
            ' Instead of reloading, only the local row is updated; AcceptChanges keeps the row
            ' from being marked as modified.
            tbPadrao.Rows(wn_linhadev(GridView1))("ativo") = wl_novo_status
            tbPadrao.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
