''' <summary>
''' Runs the marketplace stock sync from this workstation. A status check paints the main form's
''' footer, a gate decides whether this machine should run a pass, and a pass pushes each queued
''' product's stock and then stamps the sync time. Every routine goes through WebServiceLocal when
''' VariaveisPublicas.wc_tipoacesso is "D", and otherwise through the client returned by
''' Rotinas.criar_obj_web(0), always passing VariaveisPublicas.wn_wregcliente.
''' processar_atualizar_estoque_marketplace drives the pass: it reads mp_autofilaestoque,
''' authenticates, calls atualizar_estoque_mp_um_produto for each row, deletes the rows that
''' succeeded and finally calls atualizar_data_estoque_marketplace. The authentication flag and
''' status code in VariaveisPublicas.stMarketPlace are shared between these steps.
''' </summary>
Module automatizacao_estoque

    ''' <summary>
    ''' Reads the parameters row, the configured stock computer and the stalled-queue result,
    ''' reduces them to one status code and paints frmInicial's footer. Returns True once the footer
    ''' is painted, and False when any step throws, after clearing the footer.
    ''' </summary>
    Public Function verificacao_comunicacao() As Boolean
        Dim wt_parametros As New System.Data.DataTable
        Dim wt_computador As New System.Data.DataTable
        Dim wt_filaestoque As New System.Data.DataTable

        ' -1 means no problem was found and 0 means data is missing. Codes 3, 2 and 1 are raised
        ' in that priority, because each later check runs only while the code is still -1.
        Dim intMsg As Integer = -1


        Try
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                wt_parametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "sincro_estoque_data,computador_estoque", "codigo", "")
                If wt_parametros.Rows.Count <> 0 Then
                    ' The computer lookup needs the computador_estoque id from the first
                    ' parameters row. It is skipped when that table is empty, and wt_computador
                    ' then stays an empty table.
                    wt_computador = WebServiceLocal.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "computadores", "codigo", "codigo", CType(wt_parametros.Rows(0)("computador_estoque"), Integer))
                End If
                wt_filaestoque = WebServiceLocal.frmMP_Auto_Registro_Parado(VariaveisPublicas.wn_wregcliente)
            Else
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_parametros = wwg_filial0.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "sincro_estoque_data,computador_estoque", "codigo", "")
                If wt_parametros.Rows.Count <> 0 Then
                    wt_computador = wwg_filial0.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "computadores", "codigo", "codigo", CType(wt_parametros.Rows(0)("computador_estoque"), Integer))
                End If
                wt_filaestoque = wwg_filial0.frmMP_Auto_Registro_Parado(VariaveisPublicas.wn_wregcliente)
            End If

            ' Missing data of any kind gives 0, which falls into the same footer branch as -1
            ' rather than showing a warning.
            If Rotinas.tb_Vazia(wt_parametros) Or Rotinas.tb_Vazia(wt_computador) Or Rotinas.tb_Vazia(wt_filaestoque) Then
                intMsg = 0
            End If

            If intMsg = -1 Then
                If wt_parametros.Rows.Count = 0 Then
                    intMsg = 0
                End If
            End If

            If intMsg = -1 Then
                If wt_computador.Rows.Count = 0 Then
                    intMsg = 0
                End If
            End If

            If intMsg = -1 Then
                ' Example: last sync at 10:00 and now 11:45 gives 105 minutes, which is older than
                ' the 90-minute cutoff at 10:15. The red inactive status then wins even if the
                ' queue is also stalled.
                If wt_parametros.Rows(0)("sincro_estoque_data") < Now.AddMinutes(-90) Then
                    intMsg = 3
                End If
            End If

            If intMsg = -1 Then
                If wt_filaestoque.Rows.Count <> 0 Then
                    ' Only the first row of frmMP_Auto_Registro_Parado's result is aged, and an
                    ' empty result means nothing is stalled.
                    If wt_filaestoque.Rows(0)("datacriacao") < Now.AddMinutes(-90) Then
                        intMsg = 2
                    End If
                End If
            End If

            If intMsg = -1 Then
                ' This is reached only when the sync is newer than 90 minutes. Example: last sync
                ' at 10:00 and now 11:00 gives 60 minutes, past the 10:30 cutoff, so the gold late
                ' status is shown.
                If wt_parametros.Rows(0)("sincro_estoque_data") < Now.AddMinutes(-30) Then
                    intMsg = 1
                End If
            End If

            Select Case intMsg
                Case -1, 0
                    ' With no alarm, the informational text appears only on the machine whose name
                    ' matches the configured stock computer; other machines get a blank label.
                    If wt_computador.Rows(0)("nome") = VariaveisPublicas.stUsuario.maquina Then
                        My.Forms.frmInicial.fraRodape.BackColor = Color.Transparent
                        My.Forms.frmInicial.lblAtualizacaoEstoqueMP.ForeColor = Color.Black
                        My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = "Atualização de Estoque Marketplace configurada nesta Máquina"
                    Else
                        My.Forms.frmInicial.fraRodape.BackColor = Color.Transparent
                        My.Forms.frmInicial.lblAtualizacaoEstoqueMP.ForeColor = Color.Black
                        My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = ""
                    End If

                Case 1
                    My.Forms.frmInicial.fraRodape.BackColor = Color.Gold
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.ForeColor = Color.Black
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = "Atualização de Estoque em Atraso"
                Case 2
                    My.Forms.frmInicial.fraRodape.BackColor = Color.Red
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.ForeColor = Color.White
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = "Produto parado na Fila de Atualização"
                Case 3
                    My.Forms.frmInicial.fraRodape.BackColor = Color.Red
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.ForeColor = Color.White
                    My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = "Atualização de Estoque Invativa"
            End Select
            Return True
        Catch ex As Exception
            ' Clearing the background and text on failure keeps an earlier red or gold alarm from
            ' staying on screen.
            My.Forms.frmInicial.fraRodape.BackColor = Color.Transparent
            My.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text = ""
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Decides whether this workstation should run a stock pass. Each check runs only while the
    ''' code is still 2, so the first condition that fires fixes the result.
    ''' </summary>
    Public Function necessario_atualizar_estoque_marketplace() As Integer
        'retorna 0-Não Necessário; 1-Necessário; 2-Executando
        Dim wt_parametros As New System.Data.DataTable
        Dim wt_computador As New System.Data.DataTable
        Dim wt_filaestoque As New System.Data.DataTable

        Dim intMsg As Integer = 2

        Try
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                wt_parametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "sincro_estoque_ativo,computador_estoque,programa_atualizacao", "codigo", "")
                If wt_parametros.Rows.Count <> 0 Then
                    wt_computador = WebServiceLocal.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "computadores", "codigo", "codigo", CType(wt_parametros.Rows(0)("computador_estoque"), Integer))
                End If
                ' The queue is read as a single aggregated row, with its row count in column qtd.
                wt_filaestoque = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_autofilaestoque", "COUNT(codigo) as qtd", "", "")
            Else
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_parametros = wwg_filial0.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "sincro_estoque_ativo,computador_estoque,programa_atualizacao", "codigo", "")
                If wt_parametros.Rows.Count <> 0 Then
                    wt_computador = wwg_filial0.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "computadores", "codigo", "codigo", CType(wt_parametros.Rows(0)("computador_estoque"), Integer))
                End If
                wt_filaestoque = wwg_filial0.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_autofilaestoque", "COUNT(codigo) as qtd", "", "")
            End If

            If Rotinas.tb_Vazia(wt_parametros) Or Rotinas.tb_Vazia(wt_computador) Or Rotinas.tb_Vazia(wt_filaestoque) Then
                intMsg = 0
            End If

            If intMsg = 2 Then
                If wt_parametros.Rows.Count = 0 Then
                    intMsg = 0
                End If
            End If

            If intMsg = 2 Then
                If wt_computador.Rows.Count = 0 Then
                    intMsg = 0
                End If
            End If

            If intMsg = 2 Then
                ' Sync disabled in the parameters, or a stock computer other than this machine,
                ' yields 0.
                If (wt_parametros.Rows(0)("sincro_estoque_ativo") = False) Then
                    intMsg = 0
                End If
            End If

            If intMsg = 2 Then
                If (wt_computador.Rows(0)("nome") <> VariaveisPublicas.stUsuario.maquina) Then
                    intMsg = 0
                End If
            End If

            If intMsg = 2 Then
                ' A non-null programa_atualizacao earlier than the current time returns 3. A null
                ' or future value lets the queue checks run.
                If (Not IsDBNull(wt_parametros.Rows(0)("programa_atualizacao"))) Then
                    If (wt_parametros.Rows(0)("programa_atualizacao") < Now()) Then
                        intMsg = 3
                    End If
                End If
            End If

            If intMsg = 2 Then
                If (wt_filaestoque.Rows.Count = 0) Then
                    intMsg = 0
                End If
            End If

            If intMsg = 2 Then
                ' The result stays 2 while the queue still holds rows and becomes 1 only when qtd
                ' is 0. For example, qtd 5 returns 2 and qtd 0 returns 1.
                If (wt_filaestoque.Rows(0)("qtd") = 0) Then
                    intMsg = 1
                End If
            End If

        Catch ex As Exception
            ' Any exception, such as a missing column or a failed service call, collapses to 0.
            intMsg = 0
        End Try

        Return intMsg
    End Function
    ''' <summary>
    ''' Sends one update to mp_parametros that sets sincro_estoque_data, the timestamp that
    ''' verificacao_comunicacao ages. Returns False when the call throws or when the service's first
    ''' result row has vf False.
    ''' </summary>
    Public Function atualizar_data_estoque_marketplace() As Boolean
        Dim wt_tabelas As New System.Data.DataTable("tabelas")
        Dim wt_campos As New System.Data.DataTable("campos")

        ' tabelas_IUD_criar shapes the two tables that atualizar_tabelas_padrao consumes: one row
        ' per target table with its action, and one row per field to write.
        Call Rotinas.tabelas_IUD_criar(wt_tabelas, wt_campos)

        Call Rotinas.tabelas_IUD_inserirtabela(wt_tabelas, "update", "mp_parametros", "", 0)
        Call Rotinas.tabelas_IUD_inserircampo(wt_campos, "mp_parametros", "sincro_estoque_data", "Date", 0, Today, "NOW", 0.0F, False)

        Dim wb_retorno As Boolean = True
        Dim wt_retorno As New System.Data.DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                wt_retorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        Else
            Try
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_retorno = wwg_filial0.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        End If

        ' The vf check runs only after a call that did not throw, since wt_retorno is still an
        ' empty table when the call threw.
        If Not wb_retorno Then
            Return False
        Else
            If (wt_retorno.Rows(0)("vf") = False) Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs one full pass over the stock queue. Returns False when the queue is empty,
    ''' authentication fails or anything throws, and True otherwise, even if individual products
    ''' failed.
    ''' </summary>
    Public Function processar_atualizar_estoque_marketplace() As Boolean
        Dim wt_registros As New System.Data.DataTable
        Dim wbl_retorno As Boolean = True

        ' The stock timer is stopped for the whole pass so its tick cannot start a second pass
        ' over the same queue. It is re-enabled after the Try block, even on failure.
        My.Forms.frmInicial.timerEstoqueMP.Enabled = False

        Try

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                wt_registros = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autofilaestoque", "datacriacao")
            Else
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_registros = wwg_filial0.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autofilaestoque", "datacriacao")
            End If

            If Rotinas.tb_Vazia(wt_registros) Then wbl_retorno = False

            If wbl_retorno Then
                ' The flag is cleared first, so the pass continues only if autenticar_pluggto sets
                ' it again during this call.
                VariaveisPublicas.stMarketPlace.autenticacao_ok = False
                Call rotinas_plugg.autenticar_pluggto(True, False, False)
                If Not VariaveisPublicas.stMarketPlace.autenticacao_ok Then
                    wbl_retorno = False
                End If
            End If

            If wbl_retorno Then
                For wn_linha As Integer = 0 To wt_registros.Rows.Count - 1
                    With wt_registros.Rows(wn_linha)
                        ' A queue row is deleted only after its product was pushed, so failed rows
                        ' stay queued for the next pass. Message type 1 is passed for every queued
                        ' product.
                        If (atualizar_estoque_mp_um_produto(CType(.Item("cod_produto"), Integer), 1)) Then
                            Call deletar_registro_fila_estoque(CType(.Item("codigo"), Integer))
                        End If
                    End With
                Next
                ' The sync date is stamped after the loop whatever the per-product results were,
                ' and its return value is ignored.
                Call atualizar_data_estoque_marketplace()
            End If
        Catch ex As Exception
            wbl_retorno = False
        End Try

        My.Forms.frmInicial.timerEstoqueMP.Enabled = True

        Return wbl_retorno
    End Function


    ''' <summary>
    ''' Pushes one product's stock to the marketplace by SKU and accepts only status 200 from
    ''' VariaveisPublicas.stMarketPlace.StatusCode. Any other outcome returns False so the caller
    ''' keeps the queue row.
    ''' </summary>
    Public Function atualizar_estoque_mp_um_produto(ByVal wn_codproduto As Integer, ByVal wn_tipomensagem As Integer) As Boolean
        Dim wt_registros As New System.Data.DataTable
        Dim wbl_retorno As Boolean = True

        Try

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                wt_registros = WebServiceLocal.frmMP_Auto_RetornarProdutoAtualizaEstoque(VariaveisPublicas.wn_wregcliente, wn_codproduto)
            Else
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_registros = wwg_filial0.frmMP_Auto_RetornarProdutoAtualizaEstoque(VariaveisPublicas.wn_wregcliente, wn_codproduto)
            End If

            If Rotinas.tb_Vazia(wt_registros) Then wbl_retorno = False

            If wbl_retorno Then
                If (wt_registros.Rows.Count = 0) Then
                    wbl_retorno = False
                End If
            End If

            If wbl_retorno Then
                ' Only the first returned row is used; skufilho and quatity are read as strings
                ' and sent as they are.
                Dim SKU As String = CType(wt_registros.Rows(0)("skufilho"), String)
                Dim estoque As String = CType(wt_registros.Rows(0)("quatity"), String)

                ' An empty SKU is not sent, so the product counts as failed and stays in the
                ' queue.
                If SKU <> "" Then
                    If (rotinas_plugg.atualizar_estoque_pluggto(SKU, estoque, wn_tipomensagem)) Then
                        Select Case VariaveisPublicas.stMarketPlace.StatusCode
                            Case 200
                                wbl_retorno = True
                            ' On 401 the code clears the authentication flag, authenticates again
                            ' and retries once, requiring 200 the second time. A second 401 is not
                            ' retried.
                            Case 401
                                VariaveisPublicas.stMarketPlace.autenticacao_ok = False
                                Call rotinas_plugg.autenticar_pluggto(True, False, False)
                                If Not VariaveisPublicas.stMarketPlace.autenticacao_ok Then
                                    wbl_retorno = False
                                Else
                                    If rotinas_plugg.atualizar_estoque_pluggto(SKU, estoque, wn_tipomensagem) Then
                                        If VariaveisPublicas.stMarketPlace.StatusCode <> 200 Then
                                            wbl_retorno = False
                                        End If
                                    Else
                                        wbl_retorno = False
                                    End If
                                End If
                            Case Else
                                wbl_retorno = False
                        End Select
                    Else
                        wbl_retorno = False
                    End If
                Else
                    wbl_retorno = False
                End If
            End If

        Catch ex As Exception
            wbl_retorno = False
        End Try

        Return wbl_retorno
    End Function

    ''' <summary>
    ''' Deletes one mp_autofilaestoque row by its codigo key, using the same table and field batch
    ''' format as the update routine.
    ''' </summary>
    Public Function deletar_registro_fila_estoque(ByVal wn_codigoregistro As Integer) As Boolean

        Dim wt_tabelas As New System.Data.DataTable("tabelas")
        Dim wt_campos As New System.Data.DataTable("campos")

        Call Rotinas.tabelas_IUD_criar(wt_tabelas, wt_campos)

        ' The delete needs no field rows, so wt_campos is left empty after creation.
        Call Rotinas.tabelas_IUD_inserirtabela(wt_tabelas, "delete", "mp_autofilaestoque", "codigo", wn_codigoregistro)

        Dim wb_retorno As Boolean = True
        Dim wt_retorno As New System.Data.DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                wt_retorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        Else
            Try
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wt_retorno = wwg_filial0.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        End If

        Return True
    End Function


    ''' <summary>
    ''' Forwards the four arguments unchanged to frmMP_CriarFilaEstoqueTotal and returns its
    ''' Boolean, or False when the call throws.
    ''' </summary>
    Public Function criar_fila_estoque_total(ByVal wl_soagendar As Boolean, ByVal wd_data As Date, ByVal wl_cancelar As Boolean, ByVal wn_codmodelo As Integer) As Boolean
        Dim wb_retorno As Boolean = True
        Dim wt_retorno As New System.Data.DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                wb_retorno = WebServiceLocal.frmMP_CriarFilaEstoqueTotal(VariaveisPublicas.wn_wregcliente, wl_soagendar, wd_data, wl_cancelar, wn_codmodelo)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        Else
            Try
                Dim wwg_filial0 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wwg_filial0 = Rotinas.criar_obj_web(0)
                wb_retorno = wwg_filial0.frmMP_CriarFilaEstoqueTotal(VariaveisPublicas.wn_wregcliente, wl_soagendar, wd_data, wl_cancelar, wn_codmodelo)
            Catch ex As Exception
                wb_retorno = False
            Finally
            End Try
        End If

        Return wb_retorno
    End Function


End Module
