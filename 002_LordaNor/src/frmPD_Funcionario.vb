''' <summary>
''' Lists the earnings and deductions recorded for the employee held in stFuncionario, filtered by a
''' date range on either the due date or the issue date. Every server call goes through
''' WebServiceLocal when wc_tipoacesso is "D" and through a SOAP client otherwise. tbPD is the table
''' bound to the grid, and the handlers address it by the selected grid row. Deleting a row asks the
''' server first and then removes the row locally. Cancelling generates a cancellation code, and for
''' a grouped entry it first loads the group's installments into tbParcelasVM for confirmation.
''' </summary>
Public Class frmPD_Funcionario
    ''' <summary>
    ''' Replaced on each query. The handlers index it with wn_linhadev(GridView1), so it must stay
    ''' in step with the grid's rows.
    ''' </summary>
    Public tbPD As New DataTable
    ''' <summary>
    ''' Filled by retorna_parcelas_vm during a cancellation when the selected row has a grupovm.
    ''' </summary>
    Public tbParcelasVM As New DataTable

    Private Sub frmPD_Funcionario_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The saved grid layout is restored under the form's Name, the same key that the save and
        ' delete layout buttons use.
        carregar_layout_grid(GridView1, Name)
        Me.Text = "Proventos/Descontos Funcionário: " & stFuncionario.nome
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        ' A value of 1 makes filtra_consulta filter on vencimento. Any other value filters on
        ' emissao.
        optData.EditValue = 1
        filtra_consulta()
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtra_consulta()
    End Sub
    ''' <summary>
    ''' Builds the SELECT as description tables, runs it on the server and binds the result. It
    ''' returns False only when the result is empty. After a caught exception it still returns True.
    ''' </summary>
    Public Function filtra_consulta() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "func_pdfuncionario", "func_pdfuncionario", 0)
        tabelas_SELECT_inserircampos(campos, "func_pdfuncionario", "func_pdfuncionario.*")
        tabelas_SELECT_inserircampos(campos, "func_pdfuncionario", "func_pd.descricao as descricao_pd")
        tabelas_SELECT_inserircampos(campos, "func_pdfuncionario", "func_pd.pd")
        tabelas_SELECT_inserircampos(campos, "func_pdfuncionario", "func_tipopd.descricao as descricao_tipopd")
        ' Each entry is joined to its func_pd type, which supplies pd and the type description,
        ' and through that to func_tipopd.
        tabelas_SELECT_inserirjoin(join, "func_pdfuncionario", "inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo")
        tabelas_SELECT_inserirjoin(join, "func_pdfuncionario", "inner join func_tipopd on func_pd.cod_tipopd=func_tipopd.codigo")
        ' Only rows of the current employee are returned. The two date conditions below are
        ' inclusive at both ends.
        tabelas_SELECT_inserirwhere(where, "func_pdfuncionario", "codfunc", "Int", stFuncionario.codigo, Today, "", 0, False, "=")
        If optData.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(where, "func_pdfuncionario", "func_pdfuncionario.vencimento", "Date", 0, dtInicio.DateTime, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "func_pdfuncionario", "func_pdfuncionario.vencimento", "Date", 0, dtFinal.DateTime, "", 0, False, "<=")
        Else
            tabelas_SELECT_inserirwhere(where, "func_pdfuncionario", "func_pdfuncionario.emissao", "Date", 0, dtInicio.DateTime, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "func_pdfuncionario", "func_pdfuncionario.emissao", "Date", 0, dtFinal.DateTime, "", 0, False, "<=")
        End If
        tabelas_SELECT_inserirorder(order, "func_pdfuncionario", "vencimento")
        tbPD.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPD = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                ' The client built by New is replaced at once by the object that criar_obj_web(0)
                ' returns.
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : wb = criar_obj_web(0)
                tbPD = wb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' When the result is empty, the error is shown and the binding source is not pointed
            ' at the new table.
            If tb_Vazia(tbPD) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            FuncpdfuncionarioexibeBindingSource.DataSource = tbPD
            ' Deductions are shown as negative amounts. A row with pd "D" and valor 50 becomes
            ' -50, and earnings keep their sign.
            For I As Integer = 0 To tbPD.Rows.Count - 1
                With tbPD.Rows(I)
                    If .Item("pd") = "D" Then
                        .Item("valor") = .Item("valor") * -1
                    End If
                End With
            Next
            ' This marks the sign changes as unchanged, so the table carries no pending edits.
            tbPD.AcceptChanges()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
        Return True
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The maintenance dialog is opened with operacao "I" here and "A" from navAlterar. Only
        ' the change path requires a valid selected row.
        stFuncionario.operacao = "I"
        frmPD_FuncionarioManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stFuncionario.operacao = "A"
        frmPD_FuncionarioManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The amount shown is the grid value, so a deduction appears with its negated sign.
        If Not confirma("Excluir", "Deseja excluir o lançamento de R$ " & Format(tbPD.Rows(wn_linhadev(GridView1)).Item("valor"), "n2") & " ?") Then Exit Sub
        Dim wn_chave As Integer = tbPD.Rows(wn_linhadev(GridView1)).Item("chave")
        ' It stays True unless the call throws. Any exception is reported as a failure to reach
        ' the server.
        Dim conectado As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmFuncionaroPD_Excluir(wn_wregcliente, wn_chave)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : ws = criar_obj_web(0)
                tb = ws.frmFuncionaroPD_Excluir(wn_wregcliente, wn_chave)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        End If
        If Not conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server's reply is read from its first row. When vf is False, its mensagem is
            ' shown. Otherwise the row is removed locally and accepted, without running the query
            ' again.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                tbPD.Rows(wn_linhadev(GridView1)).Delete() : tbPD.AcceptChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only entries made by a store, with a non-null cod_lojalanca, can get a cancellation code.
    ''' The code is generated from grupovm when present, and otherwise from chave.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        With tbPD.Rows(wn_linhadev(GridView1))
            If IsDBNull(.Item("cod_lojalanca")) Then
                'Validações
                mensagem("Atenção!", "Este lançamento não foi feito por um loja.")
                Exit Sub
            End If
            Dim wn_grupovm As Integer = 0
            Dim wc_codigocancela As String = ""
            If Not IsDBNull(.Item("grupovm")) Then
                wn_grupovm = .Item("grupovm")
                wc_codigocancela = gerar_cancelamento_generico(wn_grupovm)
            Else
                wc_codigocancela = gerar_cancelamento_generico(.Item("chave"))
            End If
            Dim wn_chave As Integer = .Item("chave")
            ' A grouped entry needs its installments. An empty result ends the operation, and
            ' retorna_parcelas_vm has already shown its error.
            If wn_grupovm <> 0 Then
                tbParcelasVM.Columns.Clear()
                tbParcelasVM = retorna_parcelas_vm(wn_grupovm)
                If tb_Vazia(tbParcelasVM) Then Exit Sub
            End If
            ' The installments dialog appears only when the group has more than one row. confirma
            ' is reset to False first, so the operation goes on only if the dialog sets it back to
            ' True.
            If wn_grupovm <> 0 AndAlso tbParcelasVM.Rows.Count > 1 Then
                stFuncionario.confirma = False
                frmMostrarParcelasVM.ShowDialog()
                If Not stFuncionario.confirma Then Exit Sub
            End If
            If confirma("Cancelamento", "Pode gerar código de cancelamento para o lançamento ?") = False Then Exit Sub
            'preparando variavel de persistencia
            Dim tabelas As New DataTable("tabelas")
            Dim campos As New DataTable("campos")
            tabelas_IUD_criar(tabelas, campos)
            ' A single entry is updated by chave. A grouped entry is updated by grupovm, so every
            ' row that shares that grupovm gets the same codcancela.
            If wn_grupovm = 0 Then
                tabelas_IUD_inserirtabela(tabelas, "update", "func_pdfuncionario", "chave", wn_chave)
            Else
                tabelas_IUD_inserirtabela(tabelas, "update", "func_pdfuncionario", "grupovm", wn_grupovm)

            End If
            tabelas_IUD_inserircampo(campos, "func_pdfuncionario", "codcancela", "String", 0, Today, wc_codigocancela, 0, False)
            'executar variavel de persistencia
            Dim conectado As Boolean = True
            Dim tbretorno As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbretorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    conectado = False
                End Try
                fechar_aguardando()
            Else
                Try
                    exibir_aguardando()
                    Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : wb = criar_obj_web(0)
                    tbretorno = wb.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    conectado = False
                End Try
                fechar_aguardando()
            End If
            If Not conectado Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                If tbretorno.Rows(0).Item("vf") = False Then
                    erro_comum(tbretorno.Rows(0).Item("mensagem"))
                Else
                    ' On success the code is shown so it can be passed to the store that made the
                    ' entry.
                    mensagem("Cancelamento", "Código de cancelamento gerado com número: " & wc_codigocancela & "." & vbCrLf & "Informe o código para a Loja concluir a operação.")
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Loads the func_pdfuncionario rows whose grupovm equals the argument. On an empty result it
    ''' shows an error but still returns the table.
    ''' </summary>
    Public Function retorna_parcelas_vm(wn_grupovm As Integer) As DataTable
        Dim tb As New DataTable

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "func_pdfuncionario", "vencimento", "grupovm", wn_grupovm)
            Else
                Dim wb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : wb = criar_obj_web(0)
                tb = wb.carrega_cadastro_padrao_int(wn_wregcliente, "func_pdfuncionario", "vencimento", "grupovm", wn_grupovm)
            End If
            fechar_aguardando()
            If tb_Vazia(tb) Then
                erro_comum("Não foi possível processar consulta.")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' After an exception the columns are cleared, so the caller receives a table without
            ' columns.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title combines the form caption, which contains the employee name, with the
        ' current period bounds.
        Call botao_imprimir(GridControl1, GridView1, Text & " - " & "Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
    End Sub
    Private Sub navRecibo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecibo.LinkClicked
        ' The receipt dialog opens only when the last query loaded at least one row.
        If tbPD.Rows.Count = 0 Then Exit Sub
        frmPD_FuncionarioRecibo.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The current grid layout is saved under the form's Name, and frmPD_Funcionario_Load
        ' restores it from that key.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub


End Class
