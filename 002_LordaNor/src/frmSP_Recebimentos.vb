''' <summary>
''' Lists receipts recorded without a purchase order (sp_cabec rows) for a date range and,
''' optionally, one store, and lets the user view a receipt's items, reverse it, print the grid and
''' save or delete the grid layout. Load restores the layout and then calls carregar_dataset, which
''' fetches the status, store, user and parameter tables and binds the lookup sources. The search
''' button then replaces tbCabec with the server result and binds it to the grid. Every server call
''' takes the same branch: WebServiceLocal when wc_tipoacesso is "D", otherwise the SOAP client from
''' Rotinas.criar_obj_web(0). The reversal handler reads tbCabec at the index Rotinas.wn_linhadev
''' gives for GridView1, so tbCabec must stay the grid's data source.
''' </summary>
Public Class frmSP_Recebimentos

    Dim dsTabelas As New DataSet
    Public tbCabec As New DataTable

    Private Sub frmSP_Recebimentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-------------------------------------------------------------------------------------
        ' Carregando Layout do Grid do Usuário 
        '-------------------------------------------------------------------------------------
        Call Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)

        ' If the lookup tables cannot be loaded, or the parameter row blocks the feature, the form
        ' disposes itself, and none of the store or date setup below runs.
        If Me.carregar_dataset = False Then
            Me.Dispose()
        Else
            '-----------------------------------------------------------------------------------------------------------------------------------------
            ' Permite alterar Loja se usuário Gerente
            '-----------------------------------------------------------------------------------------------------------------------------------------
            If VariaveisPublicas.stUsuario.cod_loja = 0 Then
                ' A cod_loja of 0 means the user has no fixed store. The combo defaults to the
                ' first store in the list, which is sorted by fantasia, and option 2 leaves the
                ' search unfiltered by store. The combo stays disabled until the user picks option
                ' 1.
                cmbLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")
                optLoja.EditValue = 2
                cmbLoja.Enabled = False
                optLoja.Enabled = True
            Else
                ' A store-bound user is locked to option 1 with their own store, so every search
                ' filters by cod_loja. Both controls are disabled after the option is set, so this
                ' wins over optLoja_SelectedIndexChanged if that event fires on the assignment.
                cmbLoja.EditValue = VariaveisPublicas.stUsuario.cod_loja
                optLoja.EditValue = 1
                cmbLoja.Enabled = False
                optLoja.Enabled = False
            End If

            '-----------------------------------------------------------------------------------------------------------------------------------------
            ' Atribuindo Datas Inicial e Final
            '-----------------------------------------------------------------------------------------------------------------------------------------
            dtInicio.DateTime = Rotinas.primeiro_dia(Today)
            ' The default range is the current month, from its first day to its last.
            dtFinal.DateTime = Rotinas.ultimo_dia(Today)
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the server returned tables and the parameter row allows receipts
    ''' without a purchase order. Only in that case are the loja, sp_status and usuario tables bound
    ''' to the binding sources the screen's lookups use.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        '-------------------------------------------------------------------------------------
        ' Montando tabela de Pedidos com as Tabelas que serão Requeridas do Servidor
        '-------------------------------------------------------------------------------------
        Dim dtPedidos As New dsApoio.TabelasSelectDataTable
        ' Each call adds one request row giving the table, the columns and the sort column. The
        ' names given here are the same keys used later in dsTabelas.Tables.
        Call Rotinas.inserir_pedido_select(dtPedidos, "sp_status", "sp_status", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(dtPedidos, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        Call Rotinas.inserir_pedido_select(dtPedidos, "usuario", "usuario", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(dtPedidos, "parametros", "parametros", "tiporecebimentocompra", "", 0, "", 0, "codigo", "", "")

        dsTabelas.Tables.Clear()

        Try
            '-------------------------------------------------------------------------------------
            ' Iniciando Aguardando
            '-------------------------------------------------------------------------------------
            Call Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Me.dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dtPedidos)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = Rotinas.criar_obj_web(0)
                Me.dsTabelas = objWeb.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, dtPedidos)
            End If

            '-------------------------------------------------------------------------------------
            ' Fechando Aguardando
            '-------------------------------------------------------------------------------------
            Call Rotinas.fechar_aguardando()

            ' An empty DataSet is treated as a server failure, not as valid empty data.
            If Me.dsTabelas.Tables.Count = 0 Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Try
            Else
                ' When the first parameter row has tiporecebimentocompra equal to 1, the shown
                ' warning is displayed. Exit Try skips both the bindings and the True assignment
                ' below, so the function returns False and Load disposes the form.
                If Me.dsTabelas.Tables("parametros").Rows(0).Item("tiporecebimentocompra") = 1 Then
                    Call Rotinas.mensagem("Atenção!", "Recebimento sem Pedido de Compra não está configurado para a Rede.")
                    carregar_dataset = False
                    Exit Try
                End If
                Me.LojaBindingSource.DataSource = Me.dsTabelas.Tables("loja")
                Me.SpstatusBindingSource.DataSource = Me.dsTabelas.Tables("sp_status")
                Me.UsuarioBindingSource.DataSource = Me.dsTabelas.Tables("usuario")
            End If
            ' Reached only when neither Exit Try above has fired.
            carregar_dataset = True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, because the exception may be thrown
            ' before the normal close runs.
            Call Rotinas.fechar_aguardando()
            '-------------------------------------------------------------------------------------
            ' Exibindo Mensagem de Erro de aceso ao Servidor Web
            '-------------------------------------------------------------------------------------
            Call Rotinas.erro_comum(ex.Message)
            carregar_dataset = False
        End Try

    End Function
    ''' <summary>
    ''' Option 1 means a specific store and enables the combo. Any other value disables it, and the
    ''' search then skips the store filter.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If Me.optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Builds a query description in the six support tables and asks the server for the matching
    ''' sp_cabec rows, ordered by codigo.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        '---------------------------------------------------------------------------------------
        ' Declarando Tabelas de Apoio
        '---------------------------------------------------------------------------------------
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        ' Creates the column layout of the support tables. The join and group tables stay empty
        ' for this query.
        Call Rotinas.tabelas_SELECT_criar(tbTabelas, _
                                          tbCampos, _
                                          tbJoin, _
                                          tbWhere, _
                                          tbOrder, _
                                          tbGroup)

        '---------------------------------------------------------------------------------------
        ' Montando Tabelas de Apoio
        '---------------------------------------------------------------------------------------
        Call Rotinas.tabelas_SELECT_inserirtabela(tbTabelas, "sp_cabec", "sp_cabec", 0)
        Call Rotinas.tabelas_SELECT_inserircampos(tbCampos, "sp_cabec", "*")
        ' The two conditions bound datarecebe inclusively at both ends; with the defaults, for
        ' example, a receipt dated on the last day of the month is included.
        Call Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "sp_cabec", "datarecebe", "Date", 0, Me.dtInicio.DateTime, "", 0, True, ">=")
        Call Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "sp_cabec", "datarecebe", "Date", 0, Me.dtFinal.DateTime, "", 0, True, "<=")
        If Me.optLoja.EditValue = 1 Then
            ' The store code goes in the integer argument position, matching the "Int" type, while
            ' the date filters above carry their values in the date position.
            Call Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "sp_cabec", "cod_loja", "Int", CInt(Me.cmbLoja.EditValue), Today, "", 0, True, "=")
        End If
        Call Rotinas.tabelas_SELECT_inserirorder(tbOrder, "sp_cabec", "codigo")


        ' The rows are cleared in the table object the grid is currently bound to. The grid
        ' therefore empties even if the request below fails or returns nothing.
        Me.tbCabec.Rows.Clear()

        Try
            '---------------------------------------------------------------------------------------
            ' Iniciando Aguardando
            '---------------------------------------------------------------------------------------
            Call Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' tbCabec is replaced by a new table from the server, so the grid only shows it
                ' once the binding further down runs.
                Me.tbCabec = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = Rotinas.criar_obj_web(0)
                Me.tbCabec = objWeb.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            '---------------------------------------------------------------------------------------
            ' Fechando Aguardando
            '---------------------------------------------------------------------------------------
            Call Rotinas.fechar_aguardando()


            '-------------------------------------------------------------------------------------
            ' Caso não tenha Retorno então não exibe
            '-------------------------------------------------------------------------------------
            If Rotinas.tb_Vazia(Me.tbCabec) Then
                ' An empty result is reported like a server failure and the binding is skipped, so
                ' the grid keeps the cleared table.
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' From here on, grid rows map onto tbCabec rows, which the reversal handler relies on.
            Me.SpcabecBindingSource.DataSource = Me.tbCabec
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            '-------------------------------------------------------------------------------------
            ' Exibindo Mensagem de Erro de aceso ao Servidor Web
            '-------------------------------------------------------------------------------------
            Call Rotinas.erro_comum(ex.Message)
        End Try

    End Sub
    Private Sub navItens_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navItens.LinkClicked
        ' Nothing is opened unless GridView1 has a valid focused row. The items form is shown
        ' modally through its default instance.
        If Rotinas.linha_valida(Me.GridView1) = False Then Exit Sub
        frmSP_VerItens.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reverses the focused receipt on the server. Only receipts with cod_status 1 are accepted; on
    ''' success the local row is set to status 2 without reloading the list.
    ''' </summary>
    Private Sub navEstorno_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstorno.LinkClicked
        If Rotinas.linha_valida(Me.GridView1) = False Then Exit Sub
        Dim wNcodigo As Integer = 0
        Dim wNcoddestino As Integer = 0
        Dim wLsucesso As Boolean
        Dim tbRetorno As DataTable

        ' The grid's focused row is translated into a tbCabec index, which assumes tbCabec is the
        ' table bound to the grid.
        Dim dv As DataRow = (Me.tbCabec.Rows(Rotinas.wn_linhadev(Me.GridView1)))
        If dv.Item("cod_status") <> 1 Then
            Call Rotinas.mensagem("Atenção!", "Este recebimento não pode ser estornado.")
        Else
            ' The receipt code and store are captured before the confirmation dialog, and the
            ' store is sent as the destination of the reversal.
            wNcodigo = dv.Item("codigo")
            wNcoddestino = dv.Item("cod_loja")
            dv = Nothing
            If Not Rotinas.confirma("Estornar", "Pode estornar o recebimento ?") Then
                Exit Sub
            End If

            ' wLsucesso only records whether the call threw. A refusal by the server comes back in
            ' tbRetorno instead.
            wLsucesso = True

            '----------------------------------------------------------------------------------------
            ' Montando Retorno
            '----------------------------------------------------------------------------------------
            tbRetorno = New DataTable


            '-------------------------------------------------------------------------------------
            ' Tipo de Acesso Diretoo
            '-------------------------------------------------------------------------------------
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' Finally closes the waiting indicator on both success and failure. Exit Try only
                ' ends the Catch block.
                Try
                    Call Rotinas.exibir_aguardando()
                    tbRetorno = WebServiceLocal.estorno_recebimento_sem_pedido(VariaveisPublicas.wn_wregcliente, wNcodigo, wNcoddestino)
                Catch ex As Exception
                    wLsucesso = False
                    Exit Try
                Finally
                    Call Rotinas.fechar_aguardando()
                End Try
            Else
                Try
                    Call Rotinas.exibir_aguardando()
                    Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    objWeb = Rotinas.criar_obj_web(0)
                    tbRetorno = objWeb.estorno_recebimento_sem_pedido(VariaveisPublicas.wn_wregcliente, wNcodigo, wNcoddestino)
                Catch ex As Exception
                    wLsucesso = False
                    Exit Try
                Finally
                    Call Rotinas.fechar_aguardando()
                End Try

            End If

            If wLsucesso = False Then
                Call Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The first returned row carries the outcome: vf False means the server refused,
                ' and its mensagem text is shown to the user.
                If tbRetorno.Rows(0).Item("vf") = False Then

                    Call Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Else

                    ' Only the local row changes to status 2, so a second reversal of the same
                    ' receipt is refused by the status check above. The grid index is read again
                    ' at this point.
                    tbCabec.Rows(Rotinas.wn_linhadev(Me.GridView1)).Item("cod_status") = 2
                End If

            End If
        End If
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as it currently appears, under the given title.
        Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Recebimentos sem Pedido de Compra", True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it; no state is kept for the next opening.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key that Load uses to restore it.
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the stored layout for this form's Name, so the next load falls back to whatever
        ' carregar_layout_grid finds without it.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
