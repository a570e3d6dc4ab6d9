' Lists sale installments for reconciliation over a date range and lets the user settle, cancel or
' reverse the ones selected in the grid. On load the lookup tables come from local calls when
' wc_tipoacesso is "D", or otherwise from the retaguarda SOAP service. The search button replaces
' dsPrevisao and binds its "detalhado" table to the main grid and "grafico" to the grouped grid.
' Each action runs tabela_de_codigos, then asks for a date in a dialog, then calls
' processar_baixa_estorno to apply it on the server. Only after the server succeeds does
' alterar_table_local copy the change into the grid rows.
Imports DevExpress.XtraEditors

Public Class frmConsultaConciliacao
    ''' <summary>
    ''' Holds the last successful query; grid rows are mapped back to rows of its "detalhado" table
    ''' by data source index.
    ''' </summary>
    Public dsPrevisao As New DataSet
    Public tbFormaPagto As New DataTable
    Public tbGrupoPagto As New DataTable
    Dim tbLoja As New DataTable
    Dim tbStatusConcilia As New DataTable
    Dim tbStatusParcela As New DataTable
    Public tbConta As New DataTable
    ''' <summary>
    ''' Holds the codes (codigovendaparcela) of the selected installments; tabela_de_codigos
    ''' rebuilds it and it is sent to the server.
    ''' </summary>
    Dim tbRelacao As New DataTable("relacao")
    ''' <summary>
    ''' Only the columns are defined in this form; the table is passed as-is to the server call with
    ''' each action.
    ''' </summary>
    Public tbExtrato As New DataTable("extrato")
    ''' <summary>
    ''' Sum of valorliquido over the selected rows, computed in tabela_de_codigos and shown in the
    ''' confirmation message.
    ''' </summary>
    Dim wn_totalbaixa As Decimal
    ''' <summary>
    ''' Defaults the period to the current month; if the lookups fail to load, the form is disposed
    ''' before the table schemas are built.
    ''' </summary>
    Private Sub frmConsultaConciliacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        optIncidencia.EditValue = 1
        optStatus.EditValue = 1
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Columns are cleared first because adding a column name that already exists would throw
        ' if Load ran again on the same tables.
        If tbRelacao.Columns.Count <> 0 Then
            tbRelacao.Columns.Clear()
        End If
        tbRelacao.Columns.Add("codigo", GetType(System.Int32))

        wn_totalbaixa = 0

        If tbExtrato.Columns.Count <> 0 Then
            tbExtrato.Columns.Clear()
        End If
        tbExtrato.Columns.Add("cod_pagto", GetType(System.Int32))
        tbExtrato.Columns.Add("cod_grupo", GetType(System.Int32))
        tbExtrato.Columns.Add("cod_conta", GetType(System.Int32))
        tbExtrato.Columns.Add("descricao", GetType(System.String))
        tbExtrato.Columns.Add("valor", GetType(System.Decimal))

    End Sub

    ''' <summary>
    ''' Returns False when any of the six lookup tables comes back empty or a call throws; binding
    ''' sources are set only on success.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        ' Rows are cleared on the current table objects before the variables are pointed at the
        ' newly loaded tables.
        tbFormaPagto.Rows.Clear()
        tbGrupoPagto.Rows.Clear()
        tbLoja.Rows.Clear()
        tbConta.Rows.Clear()
        tbStatusConcilia.Rows.Clear()
        tbStatusParcela.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFormaPagto = carrega_cadastro_padrao_campos(wn_wregcliente, "venda_pagto", "codigo,descricao", "codigo", "")

                tbGrupoPagto = carrega_cadastro_padrao(wn_wregcliente, "venda_pagtogrupo", "codigo")

                tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")

                tbConta = carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")

                tbStatusConcilia = carrega_cadastro_padrao(wn_wregcliente, "co_statustransacao", "codigo")

                tbStatusParcela = carrega_cadastro_padrao(wn_wregcliente, "venda_parcelasstatus", "codigo")

            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbFormaPagto = svc.carrega_cadastro_padrao_campos(wn_wregcliente, "venda_pagto", "codigo,descricao", "codigo", "")

                tbGrupoPagto = svc.carrega_cadastro_padrao(wn_wregcliente, "venda_pagtogrupo", "codigo")

                tbLoja = svc.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")

                tbConta = svc.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "codigo")

                tbStatusConcilia = svc.carrega_cadastro_padrao(wn_wregcliente, "co_statustransacao", "codigo")

                tbStatusParcela = svc.carrega_cadastro_padrao(wn_wregcliente, "venda_parcelasstatus", "codigo")
            End If

            fechar_aguardando()
            ' A single empty lookup fails the whole load, so the form cannot open with incomplete
            ' combo sources.
            If tb_Vazia(tbFormaPagto) Or tb_Vazia(tbGrupoPagto) Or tb_Vazia(tbLoja) Or tb_Vazia(tbConta) Or tb_Vazia(tbStatusConcilia) Or tb_Vazia(tbStatusParcela) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            VendapagtoBindingSource.DataSource = tbFormaPagto
            VendapagtogrupoBindingSource.DataSource = tbGrupoPagto
            LojaBindingSource.DataSource = tbLoja
            CpcontacorrenteBindingSource.DataSource = tbConta
            CostatustransacaoBindingSource.DataSource = tbStatusConcilia
            VendaparcelasstatusBindingSource.DataSource = tbStatusParcela

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Time parts are stripped so the query covers whole days from start to end.
        Dim dt_inicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim dt_final As Date = data_sem_hora(dtFinal.DateTime)
        Dim dsNovo As DataSet
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsNovo = dsFinanceiro_consulta_conciliacao(wn_wregcliente, dt_inicio, dt_final, CInt(optIncidencia.EditValue), CInt(optStatus.EditValue))
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                dsNovo = svc.dsFinanceiro_consulta_conciliacao(wn_wregcliente, dt_inicio, dt_final, CInt(optIncidencia.EditValue), CInt(optStatus.EditValue))
            End If
            fechar_aguardando()

            ' dsPrevisao is replaced only when "detalhado" has rows, so an empty result keeps the
            ' previous grid contents.
            If tb_Vazia(dsNovo.Tables("detalhado")) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            dsPrevisao = dsNovo
            ConsultaconciliacaoBindingSource.DataSource = dsPrevisao.Tables("detalhado")
            PrevisaopedidosgraficoBindingSource.DataSource = dsPrevisao.Tables("grafico")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the codigofinanceiro of the row given by wn_linhadev to the edit dialog through
    ''' stConcilia.
    ''' </summary>
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        stConcilia.codfinanceiro = CInt(dsPrevisao.Tables("detalhado").Rows(wn_linhadev(Me.GridView1))("codigofinanceiro"))
        frmConciliacaoAlterar.ShowDialog()
    End Sub



    ''' <summary>
    ''' Settlement is server action 2, but the shared dialog is told tipobaixaestorno 1; the two
    ''' codes are separate.
    ''' </summary>
    Private Sub navBaixar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBaixar.LinkClicked
        If Me.GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        ' Rejects the selection unless every selected row is open.
        If tabela_de_codigos(2) = False Then
            Exit Sub
        End If

        ' An empty tbRelacao means collecting the rows failed, so nothing is sent.
        If tbRelacao.Rows.Count = 0 Then
            Exit Sub
        End If


        ' The confirm flag is reset before the modal dialog, so closing the dialog without
        ' confirming leaves it False and stops here.
        stConcilia.tipobaixaestornoconfirma = False
        stConcilia.tipobaixaestorno = 1
        stConcilia.nomeform = Me.Name
        stConcilia.databaixa = Today
        frmConsultaConciliacaoBaixar.ShowDialog()

        If stConcilia.tipobaixaestornoconfirma = False Then
            Exit Sub
        End If

        ' The grid rows change only after the server reports success, using the date the dialog
        ' returned.
        If processar_baixa_estorno(2, stConcilia.tipobaixaestornodata) = True Then
            alterar_table_local(2, stConcilia.tipobaixaestornodata)
            Me.GridView1.ClearSelection()
            Me.GridView1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Cancellation uses the single-date picker instead of the settlement dialog; its date goes to
    ''' both the server and the local rows.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If Me.GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        If tabela_de_codigos(3) = False Then
            Exit Sub
        End If

        If tbRelacao.Rows.Count = 0 Then
            Exit Sub
        End If

        stPegaData.inicio = Today
        stPegaData.titulo = "Data do Cancelamento"
        stPegaData.confirma = False
        frmPegaDataUnica.ShowDialog()
        If stPegaData.confirma = False Then
            Exit Sub
        End If

        If processar_baixa_estorno(3, stPegaData.inicio) = True Then
            alterar_table_local(3, stPegaData.inicio)
            Me.GridView1.ClearSelection()
            Me.GridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Reversal is server action 1, while the dialog receives tipobaixaestorno 2.
    ''' </summary>
    Private Sub NavEstornar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavEstornar.LinkClicked
        If Me.GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        If tabela_de_codigos(1) = False Then
            Exit Sub
        End If

        If tbRelacao.Rows.Count = 0 Then
            Exit Sub
        End If

        stConcilia.tipobaixaestornoconfirma = False
        stConcilia.tipobaixaestorno = 2 '' estorno
        stConcilia.nomeform = Me.Name
        stConcilia.databaixa = Today
        frmConsultaConciliacaoBaixar.ShowDialog()
        If stConcilia.tipobaixaestornoconfirma = False Then
            Exit Sub
        End If


        If processar_baixa_estorno(1, stConcilia.tipobaixaestornodata) = True Then '' estorno
            ' The date passed here has no effect, because alterar_table_local clears dtpagamento
            ' for type 1.
            alterar_table_local(1, Today)
            Me.GridView1.ClearSelection()
            Me.GridView1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Walks the visible grid rows and keeps only the selected ones. For each it maps to the data
    ''' row, stores its installment code, records which statuses occur and adds up valorliquido.
    ''' Example: two open rows of 100.00 and 50.50 give two codes and a total of 150.50, and type 2
    ''' returns True.
    ''' </summary>
    Function tabela_de_codigos(wn_tipo As Integer) As Boolean
        tbRelacao.Rows.Clear()
        Dim id As Integer = 0
        Dim wb_aberto As Boolean = False
        Dim wb_pago As Boolean = False
        Dim wb_cancelado As Boolean = False
        wn_totalbaixa = 0
        Try
            For id = 0 To Me.GridView1.RowCount - 1
                If Me.GridView1.IsRowSelected(id) = True Then
                    With dsPrevisao.Tables("detalhado").Rows(Me.GridView1.GetDataSourceRowIndex(id))
                        tbRelacao.Rows.Add()
                        tbRelacao.Rows(tbRelacao.Rows.Count - 1)("codigo") = .Item("codigovendaparcela")

                        ' Only statuses 1, 2 and 3 set a flag; any other status is not checked by
                        ' the rules below.
                        Select Case .Item("cod_status")
                            Case 1
                                wb_aberto = True
                            Case 2
                                wb_pago = True
                            Case 3
                                wb_cancelado = True
                        End Select
                        wn_totalbaixa += .Item("valorliquido")
                    End With
                End If
            Next
        Catch ex As Exception
            tbRelacao.Rows.Clear()
            erro_comum(Err.Description)
        End Try


        ' Settling (2) and cancelling (3) need all rows open. Reversing (1) rejects any open row,
        ' so a mix of open and paid rows fails every action. An unknown type returns True.
        Select Case wn_tipo
            Case 2

                If wb_pago = True Or wb_cancelado = True Then
                    mensagem("Atenção!", "Só podem ser selecionados lançamentos em ABERTO para fazer a baixa.")
                    Return False
                End If


            Case 3

                If wb_pago = True Or wb_cancelado = True Then
                    mensagem("Atenção!", "Só podem ser selecionados lançamentos em ABERTO para fazer o cancelamento.")
                    Return False
                End If


            Case 1

                If wb_aberto = True Then
                    mensagem("Atenção!", "Só podem ser selecionados lançamentos PAGOS ou CANCELADOS para fazer o estorno.")
                    Return False
                End If

        End Select
        Return True

    End Function
    ''' <summary>
    ''' Uses the grid selection as it is now. The dialogs in between are modal, so these are the
    ''' same rows that were sent to the server. Returns True even after an error.
    ''' </summary>
    Function alterar_table_local(wn_tipo As Integer, wd_data As Date) As Boolean
        Try
            Dim id As Integer = 0
            For id = 0 To Me.GridView1.RowCount - 1
                If Me.GridView1.IsRowSelected(id) = True Then
                    With dsPrevisao.Tables("detalhado").Rows(Me.GridView1.GetDataSourceRowIndex(id))
                        ' The action code doubles as the new status: reversal 1 becomes open,
                        ' settlement 2 becomes paid and cancellation 3 becomes cancelled.
                        .Item("cod_status") = wn_tipo

                        Select Case wn_tipo
                            Case 2
                                .Item("dtpagamento") = wd_data
                            Case 3
                                .Item("dtpagamento") = wd_data
                            Case 1
                                .Item("dtpagamento") = DBNull.Value
                        End Select
                    End With
                End If
            Next
        Catch ex As Exception
            tbRelacao.Rows.Clear()
            erro_comum(Err.Description)
        End Try

        Return True


    End Function
    ''' <summary>
    ''' Asks for confirmation, then sends the codes, action type and date to the server. Succeeds
    ''' only when the first row of the returned table has "vf" true.
    ''' </summary>
    Function processar_baixa_estorno(wn_tipo As Integer, wd_data As Date) As Boolean
        Dim msn As String = ""
        Dim titulo As String = ""

        Select Case wn_tipo
            Case 2
                titulo = "Baixa"
                ' "n2" formats the total with two decimals using the current culture's separators.
                msn = "Confirma baixa dos lançamentos selecionados ? - Valor Total: " & Format(wn_totalbaixa, "n2") & "."

            Case 3
                titulo = "Cancelamento"
                msn = "Confirma cancelamento dos lançamentos selecionados ? - Valor Total: " & Format(wn_totalbaixa, "n2") & "."
            Case 1
                titulo = "Estorno"
                msn = "Confirma estorno dos lançamentos selecionados ? - Valor Total: " & Format(wn_totalbaixa, "n2") & "."
        End Select

        If confirma(titulo, msn) = False Then
            Return False
        End If

        ' In both branches any exception only clears wb_ok, and the waiting screen is closed in
        ' Finally.
        Dim wb_ok As Boolean = True
        Dim dt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = frmConciliacaoBaixaEstornaParcelaNovo(wn_wregcliente, tbRelacao, wn_tipo, wd_data, tbExtrato, stUsuario.codigo)
            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                dt = svc.frmConciliacaoBaixaEstornaParcelaNovo(wn_wregcliente, tbRelacao, wn_tipo, wd_data, tbExtrato, stUsuario.codigo)
            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If wb_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server result must contain at least one row, whose "mensagem" is shown when the
        ' operation is refused.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Prints the detailed grid with the chosen period in the title.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(Me.GridControl1, Me.GridView1, "Previsão de Recebimento Detalahado - Período " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime), True)
    End Sub

    Private Sub navImprimirAgrupado_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirAgrupado.LinkClicked
        ' Switches to the grouped tab (index 1) before printing GridControl2.
        Me.XtraTabControl1.SelectedTabPageIndex = 1
        botao_imprimir(Me.GridControl2, Me.GridView2, "Previsão de Recebimento Agrupado - Período " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime), True)
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Layouts are saved and deleted under the form name, the same key Load uses to restore
    ''' GridView1.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub


End Class
