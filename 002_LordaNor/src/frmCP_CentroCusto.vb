''' <summary>
''' Shows cost centres in a grid bound to DataTables that are loaded from the server, either through
''' WebServiceLocal or a SOAP client depending on wc_tipoacesso. On load, wc_nomeform decides the
''' mode. When it is "frmInicial", the include, change, delete, apportion and status links are
''' shown. When it is "frmProvisoes", only the select link is shown, which writes the chosen code
''' and description into frmProvisoes and closes this form. After an include that the dialog
''' confirms, carrega_dataset reloads only the cost centres. The status link asks the server to flip
''' the "ativo" flag and updates the local row only when the server reports success.
''' </summary>
Public Class frmCP_CentroCusto

    Public tbCCusto As New DataTable
    Public tbLoja As New DataTable
    Public tbContaCorrente As New DataTable
    Dim tbStatus As New DataTable

    Private Sub frmCP_CentroCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Select Case wc_nomeform

            Case "frmInicial"
                navSelecionar.Visible = False
                navIncluir.Visible = True
                navAlterar.Visible = True
                navExcluir.Visible = True
                navRateio.Visible = True
                navStatus.Visible = True

            Case "frmProvisoes"
                navSelecionar.Visible = True
                navIncluir.Visible = False
                navAlterar.Visible = False
                navExcluir.Visible = False
                navRateio.Visible = False
                navStatus.Visible = False

        End Select

        ' A failed load shows its error inside carrega_dataset, and then the form disposes itself
        ' instead of opening with empty grids.
        If carrega_dataset(True) = False Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns False after showing an error when a call throws or a required table comes back
    ''' empty. With wl_carregaloja False, only tbCCusto is fetched and the store, status and
    ''' current-account tables keep their earlier contents. Each fetched table is replaced by the
    ''' object the service returns, not filled in place.
    ''' </summary>
    Public Function carrega_dataset(wl_carregaloja As Boolean) As Boolean

        tbCCusto.Rows.Clear()

        If wl_carregaloja Then
            tbLoja.Rows.Clear()
            tbStatus.Rows.Clear()
        End If

        Try
            exibir_aguardando()

            ' An access type of "D" uses WebServiceLocal. Any other value uses the SOAP client
            ' from criar_obj_web(0). Both branches request the same tables with the same client id
            ' and ordering column.
            If wc_tipoacesso = "D" Then

                tbCCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")

                If wl_carregaloja Then
                    tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                    tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                    tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")
                End If

            Else

                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                svc = criar_obj_web(0)

                tbCCusto = svc.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")

                If wl_carregaloja Then
                    tbLoja = svc.dsCadastros_loja_resumo_todas(wn_wregcliente)
                    tbStatus = svc.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                    tbContaCorrente = svc.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")
                End If

            End If

            fechar_aguardando()

            ' An empty cost-centre table counts as a failure even on a cost-centre-only reload,
            ' and it is reported with the same message as the other tables.
            If tb_Vazia(tbCCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If wl_carregaloja Then
                If tb_Vazia(tbLoja) Or tb_Vazia(tbStatus) Or tb_Vazia(tbContaCorrente) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If
            End If

            ' The binding sources are reassigned on every successful load because the table
            ' variables now point to the newly returned objects.
            CpccustoBindingSource.DataSource = tbCCusto
            LojaBindingSource.DataSource = tbLoja
            StatusgeralBindingSource.DataSource = tbStatus
            Return True

        Catch ex As Exception

            ' The wait indicator must also be closed here, since the exception skips the call
            ' inside the Try.
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev converts the focused grid row into an index into tbCCusto. The same index is
        ' used for both the code and the description.
        frmProvisoes.wn_codigocentrocusto = tbCCusto.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmProvisoes.wc_descricaocentrocusto = tbCCusto.Rows(wn_linhadev(GridView1)).Item("descricao")
        Me.Dispose()

    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        wc_operacao = "I"
        ' wl_confirma is reset before the dialog opens so that a cancelled dialog cannot trigger a
        ' reload left over from an earlier confirmation.
        wl_confirma = False
        frmCP_CentroCustoManutencao.ShowDialog()

        If wl_confirma Then
            carrega_dataset(False)
        End If

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        wc_operacao = "A"
        frmCP_CentroCustoManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        Call excluir_registro(tbCCusto, wn_linhadev(GridView1), "cp_ccusto", "codigo", "descricao", GridView1, False)

    End Sub

    Private Sub navRateio_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRateio.LinkClicked
        frmCP_CentroCustoRateio.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Deactivating an active row is refused when verifica_mais_status_ativo returns False. The
        ' message states that at least one cost centre must stay active.
        If tbCCusto.Rows(wn_linhadev(GridView1)).Item("ativo") = True Then
            If Not verifica_mais_status_ativo(tbCCusto, "", 0) Then
                mensagem("Atenção!", "Pelo menos um Centro de Custo deve ficar ativo.")
                Exit Sub
            End If
        End If
        Dim _ativo As Boolean
        Dim id As Integer
        With tbCCusto.Rows(wn_linhadev(GridView1))
            If .Item("ativo") = True Then
                _ativo = False
            Else
                _ativo = True
            End If
            id = .Item("codigo")
        End With
        ' vf records only whether the service call threw. The result table dt is read only when
        ' the call completed.
        Dim vf As Boolean = True
        Dim dt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.status_pagar_generico(wn_wregcliente, "cp_ccusto", id, _ativo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                dt = svc.status_pagar_generico(wn_wregcliente, "cp_ccusto", id, _ativo)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row holds "vf" and "mensagem". On success,
        ' the local row receives the new flag, and AcceptChanges keeps the edit from remaining
        ' pending in tbCCusto.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            tbCCusto.Rows(wn_linhadev(GridView1)).Item("ativo") = _ativo
            tbCCusto.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closing is done by disposing the form, the same way the select link and a failed load
        ' close it.
        Me.Dispose()

    End Sub

End Class
