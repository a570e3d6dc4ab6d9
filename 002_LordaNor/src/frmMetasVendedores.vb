''' <summary>
''' Edits the monthly sales target of each seller in one store. On load it fetches the store list
''' and fills the year and month choices. SimpleButton5 loads the store's sellers and that month's
''' saved targets, adds a zero-target row for each seller who has none, and, when the month had no
''' targets, offers to copy last month's values. cmdConfirma copies the grid table into a two-column
''' table and sends it with the store, month and year kept from the last successful SimpleButton5.
''' Every server call goes to WebServiceLocal when wc_tipoacesso is "D", otherwise to the client
''' from criar_obj_web(0), wrapped in exibir_aguardando and fechar_aguardando.
''' </summary>
Public Class frmMetasVendedores
    ''' <summary>
    ''' Store list, replaced by carregar_dataset and bound to LojaBindingSource; row 0 gives the
    ''' store selected at load.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbVendedor As New DataTable
    ''' <summary>
    ''' Grid source for the targets; replaced by carregar_metas, extended with placeholder rows by
    ''' SimpleButton5, overwritten by carregar_metas_anteriores and read row by row when saving.
    ''' </summary>
    Dim tbmetas_vendedor As New DataTable
    ''' <summary>
    ''' Previous month's targets, kept apart from the grid table and used only as the source for
    ''' copying values.
    ''' </summary>
    Dim tbmetas_vendedor_anterior As New DataTable
    ''' <summary>
    ''' Stays 0 until a SimpleButton5 click has loaded both tables; wn_mesfiltro and wn_anofiltro
    ''' start at 0 too.
    ''' </summary>
    Dim wn_lojafiltro As Integer
    Dim wn_mesfiltro As Integer
    Dim wn_anofiltro As Integer
    Private Sub frmMetasLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() Then
            tbmetas_vendedor.Rows.Clear()
            cmbAno.Properties.Items.Clear()
            Dim wn_i As Integer
            ' With current year Y this adds eight entries, from Y+1 first down to Y−6, because
            ' wn_i runs from -1 to 6 and is negated.
            For wn_i = -1 To 6
                cmbAno.Properties.Items.Add(strzeron(Today.AddYears(wn_i * -1).Year, 4))
            Next wn_i
            cmbMes.EditValue = strzeron(Today.Month, 2)
            cmbAno.EditValue = strzeron(Today.Year, 4)
            ' Row 0 is read only after tb_Vazia(tbLoja) returned False inside carregar_dataset.
            LookUpEdit1.EditValue = tbLoja.Rows(0).Item("codigo")
            wn_lojafiltro = 0
        Else
            ' Closes the form when the store list could not be loaded, so it never shows without
            ' stores.
            Me.Dispose()
        End If
    End Sub
    Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim webapiLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webapiLordaNor = criar_obj_web(0)
                tbLoja = webapiLordaNor.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty answer is reported as a failure to load, the same as an exception.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_mes As Integer = cmbMes.EditValue
        Dim wn_ano As Integer = cmbAno.EditValue
        If Not carregar_vendedores_loja(LookUpEdit1.EditValue) Then Exit Sub
        If Not carregar_metas(LookUpEdit1.EditValue, wn_mes, wn_ano) Then Exit Sub
        ' The save sends wn_lojafiltro, so it is set only after both loads succeed and stays on
        ' the store of the last successful Exibir. Month and year are kept the same way in
        ' wn_mesfiltro and wn_anofiltro.
        wn_lojafiltro = LookUpEdit1.EditValue
        wn_mesfiltro = wn_mes
        wn_anofiltro = wn_ano
        ' Must be taken before the loop below adds placeholder rows, which would otherwise make
        ' every month with sellers look as if it already had targets.
        Dim wn_existelancamento As Boolean = False
        If tbmetas_vendedor.Rows.Count > 0 Then
            wn_existelancamento = True
        End If
        Dim wn_i As Integer
        Dim wn_idencontrado As Boolean
        Dim wn_k As Integer
        ' Nested linear search: each seller is matched against every target row by codigo against
        ' cod_vendedor. Example: sellers 5, 7 and 9 with a saved target only for 7 get rows for 5
        ' and 9 with meta_vendedor 0, while 7 keeps its value.
        For wn_i = 0 To tbVendedor.Rows.Count - 1
            With tbVendedor.Rows(wn_i)
                wn_idencontrado = False
                For wn_k = 0 To tbmetas_vendedor.Rows.Count - 1
                    If .Item("codigo") = tbmetas_vendedor.Rows(wn_k).Item("cod_vendedor") Then
                        wn_idencontrado = True
                        Exit For
                    End If
                Next wn_k
                If Not wn_idencontrado Then
                    tbmetas_vendedor.Rows.Add()
                    ' LookUpEdit1.EditValue here equals the wn_lojafiltro value just stored, so
                    ' new rows carry the store the save will send.
                    tbmetas_vendedor.Rows(tbmetas_vendedor.Rows.Count - 1).Item("cod_loja") = LookUpEdit1.EditValue
                    tbmetas_vendedor.Rows(tbmetas_vendedor.Rows.Count - 1).Item("cod_vendedor") = .Item("codigo")
                    tbmetas_vendedor.Rows(tbmetas_vendedor.Rows.Count - 1).Item("mes") = wn_mes
                    tbmetas_vendedor.Rows(tbmetas_vendedor.Rows.Count - 1).Item("ano") = wn_ano
                    tbmetas_vendedor.Rows(tbmetas_vendedor.Rows.Count - 1).Item("meta_vendedor") = 0
                End If
            End With
        Next wn_i
        'atualizei as metas do loja nos vendedores da mesma loja
        'agora vou perguntar se quero carregar as metas do mes anterior caso nao existam metas do mes direto
        If Not wn_existelancamento Then
            If confirma("Novo Lançamento", "Metas para " & Me.cmbMes.EditValue & "/" & Me.cmbAno.EditValue & " ainda não informadas. Deseja importar os lançamentos do mês anterior ?") Then
                carregar_metas_anteriores()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Describes the query through the tabelas_SELECT helpers: table vendedor, all columns,
    ''' conditions on ativo and cod_loja, ordered by descricao. The server answer then replaces
    ''' tbVendedor.
    ''' </summary>
    Function carregar_vendedores_loja(wn_loja As Integer) As Boolean
        tbVendedor.Rows.Clear()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim joins As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim orders As New DataTable("order")
        Dim groups As New DataTable("group")
        Call tabelas_SELECT_criar(tabelas, campos, joins, wheres, orders, groups)
        Call tabelas_SELECT_inserirtabela(tabelas, "vendedor", "vendedor", 0)
        Call tabelas_SELECT_inserircampos(campos, "vendedor", "*")
        Call tabelas_SELECT_inserirwhere(wheres, "vendedor", "ativo", "Bit", 0, Today, "", 0, True, "=")
        Call tabelas_SELECT_inserirwhere(wheres, "vendedor", "cod_loja", "Int", wn_loja, Today, "", 0, False, "=")
        Call tabelas_SELECT_inserirorder(orders, "vendedor", "descricao")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVendedor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            Else
                Dim webapiLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webapiLordaNor = criar_obj_web(0)
                tbVendedor = webapiLordaNor.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            End If
            fechar_aguardando()
            If tb_Vazia(tbVendedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            VendedorBindingSource.DataSource = tbVendedor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Replaces tbmetas_vendedor and rebinds MetasvendedorBindingSource to the new table. A result
    ''' that passes tb_Vazia but has no rows is the new-month case that SimpleButton5 checks with
    ''' Rows.Count.
    ''' </summary>
    Function carregar_metas(wn_loja As Integer, wn_mes As Integer, wn_ano As Integer) As Boolean
        tbmetas_vendedor.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmetas_vendedor = WebServiceLocal.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, wn_loja, wn_mes, wn_ano)
            Else
                Dim webapiLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webapiLordaNor = criar_obj_web(0)
                tbmetas_vendedor = webapiLordaNor.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, wn_loja, wn_mes, wn_ano)
            End If
            fechar_aguardando()
            If tb_Vazia(tbmetas_vendedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MetasvendedorBindingSource.DataSource = tbmetas_vendedor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Calls the same service as carregar_metas but stores the result in a table that is not bound,
    ''' so the grid keeps showing the chosen month.
    ''' </summary>
    Function carregar_metas_mesanterior(wn_loja As Integer, wn_mes As Integer, wn_ano As Integer) As Boolean
        tbmetas_vendedor_anterior.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmetas_vendedor_anterior = WebServiceLocal.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, wn_loja, wn_mes, wn_ano)
            Else
                Dim webapiLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webapiLordaNor = criar_obj_web(0)
                tbmetas_vendedor_anterior = webapiLordaNor.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, wn_loja, wn_mes, wn_ano)
            End If
            fechar_aguardando()
            If tb_Vazia(tbmetas_vendedor_anterior) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function carregar_metas_anteriores() As Boolean
        'vai comparar as metas do mes anterior e carregar nas metas do mes atual
        'mas pode ser que os vendedores do mes anterior nao sejam os mesmos do mes atual
        'precisaria fazer um tratamento para entrar apenas as metas desses codigos
        'preciso saber as metas do mes anterior do loja filtro e atribuir nas metas do mes filtro
        Dim wn_mes As Integer = cmbMes.EditValue
        Dim wn_ano As Integer = cmbAno.EditValue
        'quero saber o mes e ano anterior
        Dim wn_mesanterior As Integer = IIf(wn_mes = 1, 12, wn_mes - 1)
        Dim wn_anoanterior As Integer = IIf(wn_mes = 1, wn_ano - 1, wn_ano)

        ' Reads LookUpEdit1 and the combos, not the wn_*filtro values; when called from
        ' SimpleButton5 right after those were stored, both hold the same store, month and year.
        If Not carregar_metas_mesanterior(LookUpEdit1.EditValue, wn_mesanterior, wn_anoanterior) Then Return False

        ' The False return values of this method are ignored by SimpleButton5, which only shows
        ' what these messages say.
        If tbmetas_vendedor_anterior.Rows.Count = 0 Then
            mensagem("Atenção!", "As mestas do mês anterior não foram lançadas. Informe as metas para este mês digitando nos campos.")
            Return False
        Else
            Dim wn_i, wn_k As Integer
            ' For each previous-month row the first current row with the same cod_vendedor gets
            ' its meta_vendedor. Example: previous 7→1000 and 8→500 over current sellers 5, 7 and
            ' 9 sets 7 to 1000; seller 8 is skipped, and 5 and 9 stay at 0.
            For wn_i = 0 To tbmetas_vendedor_anterior.Rows.Count - 1
                With tbmetas_vendedor_anterior.Rows(wn_i)

                    For wn_k = 0 To tbmetas_vendedor.Rows.Count - 1
                        If .Item("cod_vendedor") = tbmetas_vendedor.Rows(wn_k).Item("cod_vendedor") Then
                            tbmetas_vendedor.Rows(wn_k).Item("meta_vendedor") = .Item("meta_vendedor")
                            Exit For
                        End If
                    Next wn_k

                End With
            Next wn_i

            Return True
        End If
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' An empty grid closes the form without asking, because there is nothing to lose.
        If GridView1.RowCount = 0 Then
            Me.Dispose()
        Else
            If confirma("Cancelar", "Deseja sair sem Salvar ?") Then
                Me.Dispose()
            End If
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Commits a cell still being edited into its row, so the copy below picks up the last
        ' typed value.
        MetasvendedorBindingSource.EndEdit()
        If GridView1.RowCount = 0 Then
            mensagem("Atenção!", "Não existem metas para salvar.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Pode salvar metas ?") Then Exit Sub
        ' Uses the month and year of the last successful load, not the values now shown in the
        ' combos.
        Dim wn_mes As Integer = wn_mesfiltro
        Dim wn_ano As Integer = wn_anofiltro
        Dim tbLancamento As New DataTable("metas")
        With tbLancamento
            .Columns.Add("cod_vendedor", GetType(Int32))
            .Columns.Add("meta_vendedor", GetType(Single))
        End With
        Dim wn_i As Integer
        ' Copies every row by position, placeholders with meta 0 included, so the table sent holds
        ' one row per seller shown.
        For wn_i = 0 To tbmetas_vendedor.Rows.Count - 1
            tbLancamento.Rows.Add()
            tbLancamento.Rows(wn_i).Item("cod_vendedor") = tbmetas_vendedor.Rows(wn_i).Item("cod_vendedor")
            tbLancamento.Rows(wn_i).Item("meta_vendedor") = tbmetas_vendedor.Rows(wn_i).Item("meta_vendedor")
        Next wn_i
        ' Leaves every row of the table sent in the Unchanged state.
        tbLancamento.AcceptChanges()
        'acertei os valores das metas dentro do vendedor
        'preciso calcular as metas da loja atraves dos vendedores
        Dim wb_retorno As New Boolean
        Dim wv_retorno As New DataTable
        wb_retorno = True
        wv_retorno = New DataTable
        ' An exception in either branch only sets wb_retorno to False, so the user sees one
        ' generic connection message and not the exception text.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wv_retorno = WebServiceLocal.frmMetasVendedores_Salvar(wn_wregcliente, wn_lojafiltro, wn_mes, wn_ano, tbLancamento)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webapiLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webapiLordaNor = criar_obj_web(0)
                wv_retorno = webapiLordaNor.frmMetasVendedores_Salvar(wn_wregcliente, wn_lojafiltro, wn_mes, wn_ano, tbLancamento)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The service answers with a table whose first row holds a vf flag and a mensagem. On
            ' False the message is shown and the form stays open with its edits, so saving can be
            ' tried again; on True the form closes.
            If wv_retorno.Rows(0).Item("vf") = False Then
                erro_comum(wv_retorno.Rows(0).Item("mensagem"))
            Else
                Me.Dispose()
            End If
        End If
    End Sub
End Class
