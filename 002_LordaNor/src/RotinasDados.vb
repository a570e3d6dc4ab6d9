''' <summary>
''' Shared data routines for the register screens: they look up names and prices, check whether a
''' model or product may be deleted, and drive the generic insert, update, delete and reorder steps.
''' Each server request goes to WebServiceLocal when wc_tipoacesso is "D", and otherwise through the
''' SOAP client returned by criar_obj_web(0), with wn_wregcliente as its first argument. Most
''' requests are wrapped in exibir_aguardando and fechar_aguardando. State is shared through
''' module-level values: chamar_cadastro_padrao fills stFormulario, alterar_registro reads its
''' atualizaloja, incluir_registro writes its codigo, and the move functions set wn_reg_move. A
''' failed connection shows a message and yields the return value that blocks the action.
''' </summary>
Module RotinasDados


    ''' <summary>
    ''' Maps a numeric system code to its display name. Codes 0 to 13 and 100 have names; any other
    ''' code matches no Case and returns the empty string the variable starts with.
    ''' </summary>
    Function retorna_nome_sistema(wn_codigo As Integer) As String
        Dim wc_sistema As String = ""

        Select Case wn_codigo

            Case 0
                wc_sistema = "Nenhum"

            Case 1
                wc_sistema = "Retail"

            Case 2
                wc_sistema = "Kyan"

            Case 3
                wc_sistema = "Next"

            Case 4
                wc_sistema = "Micro Vix"

            Case 5
                wc_sistema = "Romão"

            Case 6
                wc_sistema = "Zenmetec"

            Case 7
                wc_sistema = "Marcília"

            Case 8
                wc_sistema = "Presence"

            Case 9
                wc_sistema = "Millenium"

            Case 10
                wc_sistema = "Easy Linx"

            Case 11
                wc_sistema = "PortoGallo"

            Case 12
                wc_sistema = "DataSystem"

            Case 13
                wc_sistema = "Sports Sales"

            Case 100
                wc_sistema = "LordaNor"

        End Select

        Return wc_sistema

    End Function

    ''' <summary>
    ''' Reads precocusto from the first modelo_cor row whose cod_modelo matches wn_codmodelo,
    ''' converting it to Single on assignment. Returns 0 when no row comes back, when the value is
    ''' DBNull, or when any exception is raised, because the Catch swallows it and only closes the
    ''' wait indicator.
    ''' </summary>
    Function retorna_custo_atual_modelo(wn_codmodelo As Integer) As Single

        Dim wr_custo As Single = 0
        Dim tb As New DataTable

        Try

            exibir_aguardando()
            ' The same request goes to WebServiceLocal when wc_tipoacesso is "D" and to the SOAP
            ' client otherwise; both take the same arguments.
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "precocusto", "codigo", "", "cod_modelo", wn_codmodelo)
            Else
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                tb = ws_retaguarda.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "precocusto", "codigo", "", "cod_modelo", wn_codmodelo)
            End If
            fechar_aguardando()

            ' Only the first row is read, so if several rows share the model code, the first one
            ' returned is used.
            If tb.Rows.Count <> 0 Then
                If IsDBNull(tb.Rows(0)!precocusto) = False Then
                    wr_custo = tb.Rows(0)!precocusto
                End If
            End If

        Catch ex As Exception
            ' Closes the wait indicator opened above so that a failed request does not leave it on
            ' screen.
            fechar_aguardando()
        End Try

        Return wr_custo

    End Function

    ''' <summary>
    ''' Works like retorna_custo_atual_modelo but reads precovenda instead of precocusto, with the
    ''' same fallback to 0 on an empty result, DBNull or an exception.
    ''' </summary>
    Function retorna_venda_atual_modelo(wn_codmodelo As Integer) As Single

        Dim wr_venda As Single = 0
        Dim tb As New DataTable

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "precovenda", "codigo", "", "cod_modelo", wn_codmodelo)
            Else
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                tb = ws_retaguarda.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "precovenda", "codigo", "", "cod_modelo", wn_codmodelo)
            End If
            fechar_aguardando()

            If tb.Rows.Count <> 0 Then
                If IsDBNull(tb.Rows(0)!precovenda) = False Then
                    wr_venda = tb.Rows(0)!precovenda
                End If
            End If

        Catch ex As Exception
            fechar_aguardando()
        End Try

        Return wr_venda

    End Function

    ''' <summary>
    ''' Builds the four-column schema of the shared tbImpressaoRecibos on first use. Later calls
    ''' find the columns already present and only clear the rows, so the table can be refilled
    ''' without being redefined. Returns True on both paths.
    ''' </summary>
    Public Function criar_tabela_impressao_recibos() As Boolean
        If tbImpressaoRecibos.Columns.Count = 0 Then
            tbImpressaoRecibos.Columns.Add("nome", GetType(String))
            tbImpressaoRecibos.Columns.Add("valor", GetType(Single))
            tbImpressaoRecibos.Columns.Add("codfunc", GetType(Integer))
            tbImpressaoRecibos.Columns.Add("codcc", GetType(Integer))
        Else
            tbImpressaoRecibos.Rows.Clear()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Tells whether at least two rows are active. With wn_codigo = 0, every row whose ativo is
    ''' True counts; otherwise only active rows whose wc_campo column equals wn_codigo count.
    ''' Example: rows (True, 5), (False, 5), (True, 5) with wn_codigo = 5 give a count of 2 and
    ''' return True. An empty table returns False.
    ''' </summary>
    Public Function verifica_mais_status_ativo(ByVal tb As DataTable, ByVal wc_campo As String, ByVal wn_codigo As Integer) As Boolean
        Dim wl_retorno As Boolean = False
        Dim wn_cont As Integer = 0

        For wn_ind As Integer = 0 To tb.Rows.Count - 1

            If wn_codigo = 0 Then
                If tb.Rows(wn_ind)!ativo = True Then
                    wn_cont += 1
                End If
            Else
                If tb.Rows(wn_ind)!ativo = True And tb.Rows(wn_ind).Item(wc_campo) = wn_codigo Then
                    wn_cont += 1
                End If
            End If

            ' Two matches already decide the answer, so the scan stops early.
            If wn_cont >= 2 Then
                Exit For
            End If
        Next

        If wn_cont >= 2 Then
            wl_retorno = True
        End If

        Return wl_retorno
    End Function

    ''' <summary>
    ''' Returns False only when the server reports 0 for the model, meaning deletion may go ahead;
    ''' True blocks it. A thrown exception or a result of -1 shows the connection message, and any
    ''' other value shows the inventory message. Example: a result of 3 lands in Case Else and
    ''' returns True.
    ''' </summary>
    Function modelo_utilizado(ByVal wn_cod_modelo As Integer) As Boolean
        Dim wl_return As Boolean = True
        Dim wn_return As Integer = 0

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wn_return = WebServiceLocal.verifica_modelo_utilizado(wn_wregcliente, wn_cod_modelo)
            Catch ex As Exception
                ' Marks the call as failed. wn_return stays 0 but is never examined, because this
                ' flag is checked first.
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                wn_return = ws_retaguarda.verifica_modelo_utilizado(wn_wregcliente, wn_cod_modelo)
            Catch ex As Exception
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A failed call is treated as "in use", so nothing gets deleted when the server cannot be
        ' reached.
        If wl_return = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return True
        Else
            Select Case wn_return
                Case -1
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                    Return True
                Case 0
                    Return False
                Case Else
                    mensagem("Atenção!", "Modelo tem registro de Inventário. Não pode ser excluído.")
                    Return True
            End Select
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern as modelo_utilizado for a product, but each result from 1 to 8 has
    ''' its own message naming the kind of record that holds the product, and each returns True. A
    ''' result of 0 returns False. A value outside -1 to 8 matches no Case and reaches the final
    ''' Return False without a message.
    ''' </summary>
    Function produto_utilizado(ByVal wn_cod_produto As Integer) As Boolean
        Dim wl_return As Boolean = True
        Dim wn_return As Integer = 0

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wn_return = WebServiceLocal.verifica_produto_utilizado(wn_wregcliente, wn_cod_produto)
            Catch ex As Exception
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                wn_return = ws_retaguarda.verifica_produto_utilizado(wn_wregcliente, wn_cod_produto)
            Catch ex As Exception
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_return = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return True
        Else
            Select Case wn_return
                Case -1
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                    Return True
                Case 0
                    Return False
                Case 1
                    mensagem("Atenção!", "Produto tem registro de Estoque. Não pode ser excluído.")
                    Return True
                Case 2
                    mensagem("Atenção!", "Produto consta em registro de Venda. Não pode ser excluído.")
                    Return True
                Case 3
                    mensagem("Atenção!", "Produto consta em Pedido de Compra. Não pode ser excluído.")
                    Return True
                Case 4
                    mensagem("Atenção!", "Produto consta em registro de Transferência. Não pode ser excluído.")
                    Return True
                Case 5
                    mensagem("Atenção!", "Produto consta em registro de Inventário. Não pode ser excluído.")
                    Return True
                Case 6
                    mensagem("Atenção!", "Produto consta em registro de Aprovação de Desconto. Não pode ser excluído.")
                    Return True
                Case 7
                    mensagem("Atenção!", "Produto consta em Histórico de Recebimento de Pedido de Compra. Não pode ser excluído.")
                    Return True
                Case 8
                    mensagem("Atenção!", "Produto consta em registro de Defeito. Não pode ser excluído.")
                    Return True
            End Select
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sends the codes of a whole list to the server in one call and reads the single result with
    ''' the same codes and messages as produto_utilizado. The message therefore does not say which
    ''' product in the list is referenced.
    ''' </summary>
    Function produto_utilizado_lista(ByVal tbListaProdutos As DataTable) As Boolean
        ' The copy holds only the codigo column of the incoming table and carries a table name,
        ' which DataTable XML serialization requires before the table can be sent.
        Dim tbProduto As New DataTable("produto")
        tbProduto.Columns.Add("codigo", GetType(Integer))
        For wn_ind As Integer = 0 To tbListaProdutos.Rows.Count - 1
            ' The new table starts empty, so the row just added sits at index wn_ind and the next
            ' line fills it.
            tbProduto.Rows.Add()
            tbProduto.Rows(wn_ind)!codigo = tbListaProdutos.Rows(wn_ind)!codigo
        Next
        ' Marks the copied rows as Unchanged before they are sent.
        tbProduto.AcceptChanges()

        Dim wl_return As Boolean = True
        Dim wn_return As Integer = 0

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wn_return = WebServiceLocal.verifica_produto_utilizado_lista(wn_wregcliente, tbProduto)
            Catch ex As Exception
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                wn_return = ws_retaguarda.verifica_produto_utilizado_lista(wn_wregcliente, tbProduto)
            Catch ex As Exception
                wl_return = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_return = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return True
        Else
            Select Case wn_return
                Case -1
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                    Return True
                Case 0
                    Return False
                Case 1
                    mensagem("Atenção!", "Produto tem registro de Estoque. Não pode ser excluído.")
                    Return True
                Case 2
                    mensagem("Atenção!", "Produto consta em registro de Venda. Não pode ser excluído.")
                    Return True
                Case 3
                    mensagem("Atenção!", "Produto consta em Pedido de Compra. Não pode ser excluído.")
                    Return True
                Case 4
                    mensagem("Atenção!", "Produto consta em registro de Transferência. Não pode ser excluído.")
                    Return True
                Case 5
                    mensagem("Atenção!", "Produto consta em registro de Inventário. Não pode ser excluído.")
                    Return True
                Case 6
                    mensagem("Atenção!", "Produto consta em registro de Aprovação de Desconto. Não pode ser excluído.")
                    Return True
                Case 7
                    mensagem("Atenção!", "Produto consta em Histórico de Recebimento de Pedido de Compra. Não pode ser excluído.")
                    Return True
                Case 8
                    mensagem("Atenção!", "Produto consta em registro de Defeito. Não pode ser excluído.")
                    Return True
            End Select
            Return False
        End If
    End Function
#Region "Funções Internas"

    ''' <summary>
    ''' Copies every setting of the generic register screen into the shared stFormulario, then opens
    ''' frmCadastroPadrao modally. ShowDialog blocks until the form closes, and the function returns
    ''' True whatever happened there. alterar_registro later reads stFormulario.atualizaloja, so
    ''' this must run first.
    ''' </summary>
    Function chamar_cadastro_padrao(ByVal w_tabela_sql As String, ByVal w_campocodigo As String, ByVal w_campodescricao As String, ByVal w_campoorder1 As String, ByVal w_campoorder2 As String, ByVal w_titulo As String,
                                    ByVal w_tamanho As Integer, w_temordem As Boolean, w_atualizaloja As Boolean, Optional ByVal w_podeexcluircodigo1 As Boolean = True, Optional w_temstatusativo As Boolean = False,
                                    Optional ByVal w_padraomarketplace As Boolean = False) As Boolean

        With stFormulario

            .tabela_sql = w_tabela_sql
            .campocodigo = w_campocodigo
            .campodescricao = w_campodescricao
            .campoorder1 = w_campoorder1
            .campoorder2 = w_campoorder2
            .titulo = w_titulo
            .tamanho = w_tamanho
            .temordem = w_temordem
            .atualizaloja = w_atualizaloja
            .podeexcluircodigo1 = w_podeexcluircodigo1
            .temstatusativo = w_temstatusativo
            .padraomarketplace = w_padraomarketplace

        End With

        frmCadastroPadrao.ShowDialog()

        Return True

    End Function

    ''' <summary>
    ''' Inserts a record whose only user data is the trimmed description. The server replies with a
    ''' table whose first row carries vf, mensagem and, on success, codigo; the new code is stored
    ''' in stFormulario.codigo for the caller. Returns False for a blank description, a connection
    ''' failure or a vf of False.
    ''' </summary>
    Function incluir_registro(ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean, ByVal wl_atualizaloja As Boolean) As Boolean

        ' Trimming first means input made only of spaces is rejected by the check below.
        wc_texto = Trim(wc_texto)

        If wc_texto = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Return False
        End If

        Dim wc_retorno As Boolean = True
        Dim tbcadastro As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbcadastro = WebServiceLocal.web_incluir_registro(wn_wregcliente, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem, wl_atualizaloja)
            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                tbcadastro = ws_retaguarda.web_incluir_registro(wn_wregcliente, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem, wl_atualizaloja)

            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wc_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A vf of False means the server refused the insert; its mensagem is shown through
        ' erro_comum.
        If tbcadastro.Rows(0)!vf = False Then
            erro_comum(tbcadastro.Rows(0)!mensagem)
            Return False
        End If

        stFormulario.codigo = CInt(tbcadastro.Rows(0)!codigo)

        Return True

    End Function

    ''' <summary>
    ''' Updates the description of the record whose wc_campochave equals wn_campochave. Unlike
    ''' incluir_registro, it takes the atualizaloja flag from stFormulario rather than from a
    ''' parameter, so it depends on chamar_cadastro_padrao having set it. Returns True only when the
    ''' server row has vf True.
    ''' </summary>
    Function alterar_registro(ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, wn_campochave As Integer) As Boolean

        wc_texto = Trim(wc_texto)

        If wc_texto = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Return False
        End If

        Dim wc_retorno As Boolean = True
        Dim tbCadastro As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbCadastro = WebServiceLocal.web_alterar_registro(wn_wregcliente, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave, stFormulario.atualizaloja)
            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try

                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                tbCadastro = ws_retaguarda.web_alterar_registro(wn_wregcliente, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave, stFormulario.atualizaloja)

            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wc_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tbCadastro.Rows(0)!vf = False Then
            erro_comum(tbCadastro.Rows(0)!mensagem)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Deletes row wn_linha of tbLocal on the server. It first checks the grid, refuses to remove
    ''' the only row unless wl_excluirultimo is True, and asks for confirmation. The key sent is
    ''' that row's wc_campochave value. wn_linha is an index into tbLocal.Rows, so the caller must
    ''' pass the matching position. The local row is removed only after the server reports vf True.
    ''' </summary>
    Function excluir_registro(ByVal tbLocal As DataTable, ByVal wn_linha As Integer, ByVal wc_tabelasql As String, ByVal wc_campochave As String,
                              ByVal wc_campodescricao As String, ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal wl_excluirultimo As Boolean = False) As Boolean

        If linha_valida(griddev) = False Then
            Return False
        End If

        If wl_excluirultimo = False Then
            If tbLocal.Rows.Count = 1 Then
                mensagem("Atenção!", "Este é o último registro do cadastro e não pode ser excluído. Cadastre um outro antes de excluir este.")
                Return False
            End If
        End If

        Dim wc_retorno As Boolean = True
        Dim tbCadastro As New DataTable

        ' Example: a 45-character description is cut to its first 30 characters plus "...", giving
        ' 33 characters in the prompt.
        Dim wc_descricao As String = Trim(tbLocal.Rows(wn_linha).Item(wc_campodescricao))

        If Len(wc_descricao) > 30 Then
            wc_descricao = Mid(wc_descricao, 1, 30) & "..."
        End If

        ' Declining the prompt returns False before any server request is made.
        If confirma("Excluir", "Pode excluir " & wc_descricao & " ?") = False Then
            Return False
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbCadastro = WebServiceLocal.web_excluir_registro(wn_wregcliente, wc_tabelasql, wc_campochave, tbLocal.Rows(wn_linha).Item(wc_campochave))
            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try

                exibir_aguardando()
                Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retaguarda = criar_obj_web(0)
                tbCadastro = ws_retaguarda.web_excluir_registro(wn_wregcliente, wc_tabelasql, wc_campochave, tbLocal.Rows(wn_linha).Item(wc_campochave))

            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wc_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A server refusal leaves tbLocal untouched and shows the server's mensagem.
        If tbCadastro.Rows(0)!vf = False Then
            erro_comum(tbCadastro.Rows(0)!mensagem)
            Return False
        End If

        ' Delete followed by AcceptChanges removes the row from the table at once instead of
        ' leaving it marked Deleted. Rows.Count therefore drops by one, which excluir_lancamento
        ' checks.
        tbLocal.Rows(wn_linha).Delete()
        tbLocal.AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Deletes the focused entry (by codigo) as excluir_registro does and, once it is gone, the rows of each
    ''' table in wc_dependentes that hang on it by cod_nota (its instalments and links).
    ''' </summary>
    Sub excluir_lancamento(ByVal tbLocal As DataTable, ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal ParamArray wc_dependentes() As String)
        ' The code is read before deletion because the row is gone once excluir_registro succeeds.
        Dim wn_codigo As Integer = tbLocal.Rows(wn_linhadev(griddev))("codigo")
        Dim wn_linhas As Integer = tbLocal.Rows.Count
        ' Passing True allows the last entry to be deleted. The sub stops unless the delete
        ' returned True and the table actually shrank, so a cancelled confirmation or a server
        ' refusal leaves the dependent rows untouched.
        If Not excluir_registro(tbLocal, wn_linhadev(griddev), wc_tabelasql, "codigo", wc_campodescricao, griddev, True) Or tbLocal.Rows.Count = wn_linhas Then Exit Sub
        Dim tb As New DataTable
        ' Each name in wc_dependentes gets its own request deleting the rows whose cod_nota equals
        ' the removed entry's codigo. An empty list does nothing further.
        For Each wc_tabela As String In wc_dependentes
            ' A connection failure ends the loop. Tables after it are not processed, while the
            ' main entry and earlier dependents are already deleted.
            Try
                If wc_tipoacesso = "D" Then
                    tb = WebServiceLocal.web_excluir_registro(wn_wregcliente, wc_tabela, "cod_nota", wn_codigo)
                Else
                    Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                    tb = svc.web_excluir_registro(wn_wregcliente, wc_tabela, "cod_nota", wn_codigo)
                End If
            Catch ex As Exception
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End Try
            ' A refusal from the server is shown but does not stop the loop; the next dependent
            ' table is still processed.
            If tb.Rows(0)("vf") = False Then erro_comum(tb.Rows(0)("mensagem"))
        Next
    End Sub

    ''' <summary>
    ''' Swaps the order value of row wn_linha with the row above it through web_move_cima_baixo_dev,
    ''' which receives both orders and both codes. Row 0 or an empty table returns False without
    ''' contacting the server. Example: wn_linha = 3 sends rows 3 and 2. dsTabela itself is not
    ''' reordered here.
    ''' </summary>
    Function move_para_cima_dev(ByVal dsTabela As DataTable, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String, ByVal wn_linha As Integer) As Boolean
        Dim wn_cod1 As Integer
        Dim wn_ordem1 As Integer

        Dim wn_cod2 As Integer
        Dim wn_ordem2 As Integer
        Dim wn_linha_move As Integer

        If dsTabela.Rows.Count = 0 Then
            Return False
        End If

        If wn_linha > 0 Then

            wn_linha_move = wn_linha

            wn_ordem1 = dsTabela.Rows(wn_linha)(wc_campoordem)
            wn_cod1 = dsTabela.Rows(wn_linha).Item(wc_campocodigo)

            wn_ordem2 = dsTabela.Rows(wn_linha - 1).Item(wc_campoordem)
            wn_cod2 = dsTabela.Rows(wn_linha - 1).Item(wc_campocodigo)

            ' wl_erro stays True when the call completes and turns False only when it throws;
            ' wl_return holds the server's answer.
            Dim wl_erro As Boolean = True
            Dim wl_return As Boolean = True


            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    wl_return = WebServiceLocal.web_move_cima_baixo_dev(wn_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_cod1, wn_cod2)
                Catch ex As Exception
                    wl_erro = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws_retaguarda = criar_obj_web(0)
                    wl_return = ws_retaguarda.web_move_cima_baixo_dev(wn_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_cod1, wn_cod2)
                Catch ex As Exception
                    wl_erro = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            ' A thrown call shows the connection message and reports no move, whatever wl_return
            ' holds.
            If wl_erro = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Return False
            End If

            If wl_return = True Then
                ' On success, the shared wn_reg_move receives the index the row had before the
                ' move.
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If

        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Counterpart of move_para_cima_dev that pairs row wn_linha with the row below it. Example:
    ''' with 5 rows, wn_linha = 2 sends rows 2 and 3, while wn_linha = 4 is the last row and returns
    ''' False without a server call.
    ''' </summary>
    Function move_para_baixo_dev(ByVal dsTabela As DataTable, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String, ByVal wn_linha As Integer) As Boolean
        Dim wn_cod1 As Integer
        Dim wn_ordem1 As Integer

        Dim wn_cod2 As Integer
        Dim wn_ordem2 As Integer
        Dim wn_linha_move As Integer

        If dsTabela.Rows.Count = 0 Then
            Return False
        End If

        If wn_linha < dsTabela.Rows.Count - 1 Then

            wn_linha_move = wn_linha

            wn_ordem1 = dsTabela.Rows(wn_linha)(wc_campoordem)
            wn_cod1 = dsTabela.Rows(wn_linha).Item(wc_campocodigo)

            wn_ordem2 = dsTabela.Rows(wn_linha + 1).Item(wc_campoordem)
            wn_cod2 = dsTabela.Rows(wn_linha + 1).Item(wc_campocodigo)

            Dim wl_erro As Boolean = True
            Dim wl_return As Boolean = True

            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    wl_return = WebServiceLocal.web_move_cima_baixo_dev(wn_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_cod1, wn_cod2)
                Catch ex As Exception
                    wl_erro = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws_retaguarda = criar_obj_web(0)
                    wl_return = ws_retaguarda.web_move_cima_baixo_dev(wn_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_cod1, wn_cod2)
                Catch ex As Exception
                    wl_erro = False
                Finally
                    fechar_aguardando()
                End Try
            End If


            If wl_erro = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Return False
            End If

            If wl_return = True Then
                ' As in the upward move, the pre-move index is recorded in wn_reg_move.
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If

        Else
            Return False
        End If

    End Function
#End Region

End Module
