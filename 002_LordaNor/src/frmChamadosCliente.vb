''' <summary>
''' Form that lists, filters and maintains the support tickets (cred_chamado rows) of the client
''' held in stCliente. On load it restores the grid layout, fetches the ticket type and status
''' lookup tables, sets a date window of about six months and queries the tickets. If the lookups
''' fail, the form disposes itself. Every server call goes to WebServiceLocal when wc_tipoacesso is
''' "D", and otherwise to the SOAP client returned by criar_obj_web(0). Include and edit pass data
''' to frmChamadoIncluir through the shared stCredChamado structure, then copy the confirmed result
''' into tbChamado locally instead of querying again. The status toggle first updates the server,
''' then changes the row.
''' </summary>
Public Class frmChamadosCliente

    Dim tbTipo As New DataTable
    Dim tbStatus As New DataTable
    ''' <summary>
    ''' Rows shown in the grid. filtrar_chamados replaces this object on each query, so the binding
    ''' source is reassigned every time.
    ''' </summary>
    Public tbChamado As New DataTable

    Private Sub frmChamadosCliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        ' The form is disposed before it is shown if the lookups cannot be loaded, and Exit Sub
        ' keeps the remaining steps away from the disposed controls.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        radioVence.EditValue = 1
        dtVence1.Enabled = True
        dtVence2.Enabled = True
        ' AddMonths(-6) first moves today back six months, for example from 15 August to 15
        ' February, and only then does primeiro_dia act on it.
        dtVence1.DateTime = primeiro_dia(Today.AddMonths(-6))
        dtVence2.DateTime = ultimo_dia(Today)
        lblCliente.Text = stCliente.nome
        filtrar_chamados()
    End Sub

    Public Function carrega_dataset() As Boolean

        Dim ret As Boolean
        tbTipo.Rows.Clear()
        tbStatus.Rows.Clear()

        Try

            Call exibir_aguardando()

            ' Both access paths expose the same carrega_cadastro_padrao signature, so the rest of
            ' the method does not depend on which one is used.
            If wc_tipoacesso = "D" Then
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_tipochamado", "codigo")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_statuschamado", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client that is actually called is the one returned by criar_obj_web(0), not
                ' the instance created on the line above.
                ws = criar_obj_web(0)
                tbTipo = ws.carrega_cadastro_padrao(wn_wregcliente, "cred_tipochamado", "codigo")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "cred_statuschamado", "codigo")
            End If

            Call fechar_aguardando()

            ' If either lookup table is empty, the load fails. Exit Function then returns ret,
            ' which is still False.
            If tb_Vazia(tbTipo) Or tb_Vazia(tbStatus) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                ret = False
                Exit Function
            Else
                CredtipochamadoBindingSource.DataSource = tbTipo
                CredstatuschamadoBindingSource.DataSource = tbStatus
            End If

            ret = True

        Catch ex As Exception
            ' An exception skips the fechar_aguardando call inside the Try, so the wait indicator
            ' must also be closed here.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            ret = False
        End Try

        Return ret

    End Function

    Private Sub radioVence_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles radioVence.SelectedIndexChanged
        ' EditValue 1 turns the date filter on. With any other value the pickers are disabled, and
        ' filtrar_chamados falls back to its wide default range.
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Call filtrar_chamados()
    End Sub

    Public Function filtrar_chamados() As Boolean

        ' The defaults 1980-01-01 and 2050-12-31 give an effectively unlimited range when the date
        ' filter is off. Day and month are both 01, so the string reads the same under either date
        ' order.
        Dim d1 As Date = "01/01/1980"
        Dim d2 As Date = New Date(2050, 12, 31)

        If radioVence.EditValue = 1 Then
            d1 = dtVence1.DateTime
            d2 = dtVence2.DateTime
        End If

        ' Removes the time part of the picker values, so that the >= and <= filters receive plain
        ' dates.
        d1 = data_sem_hora(d1)
        d2 = data_sem_hora(d2)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim gggroup As New DataTable("group")
        ' The query is described in pieces (tables, fields, joins, filters, order, grouping) by
        ' six DataTables, which are sent together to select_tabelas_padrao_unica.
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, gggroup)

        Call tabelas_SELECT_inserirtabela(tabelas, "cred_chamado", "cred_chamado", 0)
        Call tabelas_SELECT_inserircampos(campos, "cred_chamado", "cred_chamado.*")
        Call tabelas_SELECT_inserircampos(campos, "cred_chamado", "usuario.descricao as usuario_descricao")
        ' Because of the inner join, a ticket whose codusuario has no matching usuario row is not
        ' listed.
        Call tabelas_SELECT_inserirjoin(join, "cred_chamado", "inner join usuario on cred_chamado.codusuario=usuario.codigo")

        ' Three filters: the current client's code, plus an inclusive window on datacadastro from
        ' d1 to d2.
        Call tabelas_SELECT_inserirwhere(where, "cred_chamado", "cred_chamado.codcli", "Int", stCliente.codigo, Today, "", 0, False, "=")
        Call tabelas_SELECT_inserirwhere(where, "cred_chamado", "cred_chamado.datacadastro", "Date", 0, d1, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(where, "cred_chamado", "cred_chamado.datacadastro", "Date", 0, d2, "", 0, False, "<=")

        ' Newest registration first. Ties are ordered by contact date, then by the highest code.
        Call tabelas_SELECT_inserirorder(order, "cred_chamado", "datacadastro desc")
        Call tabelas_SELECT_inserirorder(order, "cred_chamado", "datacontato desc")
        Call tabelas_SELECT_inserirorder(order, "cred_chamado", "cred_chamado.codigo desc")

        tbChamado.Rows.Clear()

        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbChamado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, gggroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbChamado = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, gggroup)
            End If


            Call fechar_aguardando()

            ' An empty result is reported as a load failure, and the method returns False before
            ' the binding source is pointed at the new table.
            If tb_Vazia(tbChamado) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ChamadosclienteBindingSource.DataSource = tbChamado
            GridView1.Focus()

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

        Return True

    End Function

    Private Sub navIncluir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' stCredChamado is the channel to frmChamadoIncluir. operacao "I" requests an insert, and
        ' confirma is reset so that only a confirmed dialog adds a row.
        stCredChamado.codcli = stCliente.codigo
        stCredChamado.nomecliente = stCliente.nome
        stCredChamado.tipo = 1
        stCredChamado.negativar = -1
        stCredChamado.tipoedit = True
        stCredChamado.codchamadobase = 0
        stCredChamado.descricao = ""
        stCredChamado.datacontato = Today
        stCredChamado.operacao = "I"
        stCredChamado.confirma = False
        frmChamadoIncluir.ShowDialog()
        If stCredChamado.confirma = True Then
            ' The new row is built locally from the dialog's results and the current user.
            ' AcceptChanges marks it as unchanged, so it is not treated as a pending local edit.
            Me.tbChamado.Rows.Add()
            With Me.tbChamado.Rows(Me.tbChamado.Rows.Count - 1)
                .Item("codigo") = stCredChamado.codigo
                .Item("codcli") = stCliente.codigo
                .Item("codtipo") = stCredChamado.tipo
                .Item("codstatus") = stCredChamado.codstatus
                .Item("codusuario") = stUsuario.codigo
                .Item("datacadastro") = Today
                .Item("datacontato") = stCredChamado.datacontato
                .Item("descricao") = stCredChamado.descricao
                .Item("usuario_descricao") = stUsuario.descricao
            End With
            Me.tbChamado.AcceptChanges()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        ' Stops when the grid has no usable selected row.
        If linha_valida(Me.GridView1) = False Then Exit Sub

        ' wn_linhadev converts the grid selection into a tbChamado row index. The same index is
        ' used again after the modal dialog closes to write back the edited fields.
        With Me.tbChamado.Rows(wn_linhadev(Me.GridView1))
            stCredChamado.codigo = .Item("codigo")
            stCredChamado.nomecliente = stCliente.nome
            stCredChamado.tipo = .Item("codtipo")
            stCredChamado.descricao = .Item("descricao")
            stCredChamado.datacontato = .Item("datacontato")
            stCredChamado.operacao = "A"
            stCredChamado.confirma = False
        End With

        frmChamadoIncluir.ShowDialog()
        If stCredChamado.confirma = True Then
            With Me.tbChamado.Rows(wn_linhadev(Me.GridView1))
                .Item("datacontato") = stCredChamado.datacontato
                .Item("descricao") = stCredChamado.descricao
            End With
            Me.tbChamado.AcceptChanges()
        End If


    End Sub

    Private Sub navExcluir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' excluir_registro receives the table, the row index, the database table name, the key
        ' column, the descriptive column and the grid.
        excluir_registro(Me.tbChamado, wn_linhadev(Me.GridView1), "cred_chamado", "codigo", "descricao", Me.GridView1, True)
    End Sub


    Private Sub navStatus_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked

        If linha_valida(Me.GridView1) = False Then Exit Sub

        Dim stat As Integer
        Dim msg As String = ""
        Dim cd As Integer

        With Me.tbChamado.Rows(wn_linhadev(Me.GridView1))
            stat = .Item("codstatus")
            cd = .Item("codigo")
        End With

        ' The toggle works like this: 0 becomes 1 (close), and any other value becomes 0 (open).
        ' For example, a status of 2 reopens the ticket as 0.
        If stat = 0 Then
            stat = 1
            msg = "Deseja FECHAR ocorrência ?"
        Else
            stat = 0
            msg = "Deseja ABRIR ocorrência ?"
        End If

        If confirma("Status", msg) = False Then
            Exit Sub
        End If

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        ' These describe an update of the cred_chamado row whose codigo equals cd, setting only
        ' codstatus.
        Call tabelas_IUD_criar(tabelas, campos)
        Call tabelas_IUD_inserirtabela(tabelas, "update", "cred_chamado", "codigo", cd)
        Call tabelas_IUD_inserircampo(campos, "cred_chamado", "codstatus", "Int", stat, Today, "", 0, False)
        ' This flag marks a failed call (exception), which is kept separate from a failure
        ' reported by the server in tbdev.
        Dim me_vf_atualizou As Boolean = True
        Dim tbdev As New DataTable()

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbdev = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                me_vf_atualizou = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbdev = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                me_vf_atualizou = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If me_vf_atualizou = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The server answers with a row holding vf and mensagem. When vf is False, the server's
        ' message is shown and the local row stays unchanged.
        If tbdev.Rows(0).Item("vf") = False Then erro_comum(tbdev.Rows(0).Item("mensagem")) : Exit Sub

        ' The local status changes only after the server has confirmed. AcceptChanges keeps the
        ' row in the unchanged state.
        With Me.tbChamado.Rows(wn_linhadev(Me.GridView1))
            .Item("codstatus") = stat
            .AcceptChanges()
        End With

    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the form's Name, the same key that carregar_layout_grid reads on load.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
