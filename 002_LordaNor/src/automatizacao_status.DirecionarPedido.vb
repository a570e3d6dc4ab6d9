' Routes one order either to a single store that serves it directly or to a store-to-store
' transfer, records that choice through a web service and sends SMS notices. mp_direcionar_pedido
' loads the order, its items, stock, pending stock, parameters, store lists and refusal records,
' builds a per-store, per-product stock table, and flags and totals each store. It then tries
' three sources in order: the priority store, the service list and the transfer list.
' retornar_loja_maior_estoque_rodizio and retornar_destino_transferencia help with the choice,
' mp_criar_atendimento_transferencias applies it, and mp_registrar_rodizio runs only after it is
' confirmed. Every remote call goes through WebServiceLocal or through a SOAP client, depending on
' wc_tipoacesso.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Net.Mail
Partial Module automatizacao_status


    ''' <summary>
    ''' When wl_redirecionar is True, any store that has a row for this order in mp_autorecusa is
    ''' passed over. The function returns True only when a store or a transfer was chosen and
    ''' mp_criar_atendimento_transferencias accepted it. Exceptions raised while loading data or
    ''' deciding are reported through erro_comum and give False.
    ''' </summary>
    Public Function mp_direcionar_pedido(ByVal wn_codigopedido As Integer, ByVal wl_redirecionar As Boolean) As Boolean
        Dim wl_confirmado As Boolean = False
        Dim tbPedido As New DataTable
        Dim tbItensPedido As New DataTable
        Dim tbEstoque As New DataTable
        Dim tbEstoquePendente As New DataTable
        Dim tbCBParametros As New DataTable
        Dim tbMPParametros As New DataTable
        Dim tbLoja As New DataTable
        Dim tbLojaAtende As New DataTable
        Dim tbLojaTransfere As New DataTable
        Dim tbAutoRecusa As New DataTable
        Dim tbAutoDirecionamento As New DataTable
        Dim tbEstoqueTotalItens As DataTable
        Dim tbLojaMaiorEstoque As DataTable

        '***********************  carrega itens do pedido ************************************
        tbItensPedido = carregar_mp_itenspedido(wn_codigopedido)
        ' An items table with no columns is treated as a failed load. A table with columns but no
        ' rows carries on to the later checks.
        If tbItensPedido.Columns.Count = 0 Then
            Return False
        End If

        '************************** prepara envio ao backoffice  ****************************

        Dim tbEnvio As New DataTable("envio")

        ' tbEnvio holds only product codes, one row per order item with duplicates kept, and is
        ' passed as the argument to both stock queries.
        tbEnvio.Columns.Add("cod_produto", GetType(Integer))

        For wi As Integer = 0 To tbItensPedido.Rows.Count - 1
            Dim rwItem As DataRow = tbItensPedido.Rows(wi)

            tbEnvio.Rows.Add()
            tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_produto") = rwItem("cod_produto")
        Next

        Try
            ' "D" calls WebServiceLocal directly; any other value uses a SOAP client from
            ' criar_obj_web(0). Both branches issue the same queries with the same arguments, so a
            ' change to one must be copied to the other.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPedido = WebServiceLocal.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "mp_pedido", "cod_status,cod_canal,conta_canal", "codigo", "", "codigo", wn_codigopedido)
                tbEstoque = WebServiceLocal.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = WebServiceLocal.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)


                tbCBParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario, senha, enviosmslocal", "codigo", "")
                tbMPParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "auto_direcionaatende, auto_direcionatransfere,auto_prioridade,auto_codlojaprioridade,auto_confirmaprioridade,auto_emiteprioridade", "codigo", "")
                ' The store query adds two computed columns, atende starting at 'N' and qtdtotal
                ' starting at 0. Both are overwritten per store once the stock table is built.
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo, fonesmsmp1, fonesmsmp2, cast('N' as varchar) as atende,cast(0 as int) as qtdtotal", "codigo", "")
                If tbMPParametros.Rows.Count <> 0 Then

                    ' auto_direcionaatende sets how the service list is ordered: 1 loads
                    ' mp_autolojaatende by "ordem", and 2 or 3 load it by "rodizio". Any other
                    ' value leaves tbLojaAtende as the freshly created table with no columns.
                    Select Case tbMPParametros.Rows(0)("auto_direcionaatende")
                        Case 1
                            tbLojaAtende = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "ordem")
                        Case 2
                            tbLojaAtende = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "rodizio")
                        Case 3
                            tbLojaAtende = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "rodizio")
                    End Select

                    ' The transfer list follows the same rule through auto_direcionatransfere: 1
                    ' orders by "ordem", and 2 or 3 order by "rodizio".
                    Select Case tbMPParametros.Rows(0)("auto_direcionatransfere")
                        Case 1
                            tbLojaTransfere = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "ordem")
                        Case 2
                            tbLojaTransfere = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "rodizio")
                        Case 3
                            tbLojaTransfere = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "rodizio")
                    End Select

                End If

                ' The refusal rows for this order are consulted only when wl_redirecionar is True.
                ' tbAutoRecusa is not part of the emptiness check below, so an order with no
                ' refusals still goes ahead.
                tbAutoRecusa = WebServiceLocal.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "mp_autorecusa", "*", "codigo", "", "cod_pedido", wn_codigopedido)
                ' The direction settings are chosen by the channel and channel account read from
                ' the first row of the order.
                tbAutoDirecionamento = WebServiceLocal.frmMP_AutoTipoDirecionamentoContaCanal(VariaveisPublicas.wn_wregcliente, tbPedido.Rows(0)("cod_canal"), tbPedido.Rows(0)("conta_canal"))
            Else

                Dim stBaseretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                stBaseretaguarda = criar_obj_web(0)

                tbPedido = stBaseretaguarda.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "mp_pedido", "cod_status,cod_canal,conta_canal", "codigo", "", "codigo", wn_codigopedido)
                tbEstoque = stBaseretaguarda.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = stBaseretaguarda.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)

                tbCBParametros = stBaseretaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                tbMPParametros = stBaseretaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "auto_direcionaatende, auto_direcionatransfere,auto_prioridade,auto_codlojaprioridade,auto_confirmaprioridade,auto_emiteprioridade", "codigo", "")
                tbLoja = stBaseretaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fonesmsmp1,fonesmsmp2,cast('N' as varchar) as atende,cast(0 as int) as qtdtotal", "codigo", "")

                If tbMPParametros.Rows.Count <> 0 Then

                    Select Case tbMPParametros.Rows(0)("auto_direcionaatende")
                        Case 1
                            tbLojaAtende = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "ordem")
                        Case 2
                            tbLojaAtende = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "rodizio")
                        Case 3
                            tbLojaAtende = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojaatende", "rodizio")
                    End Select


                    Select Case tbMPParametros.Rows(0)("auto_direcionatransfere")
                        Case 1
                            tbLojaTransfere = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "ordem")
                        Case 2
                            tbLojaTransfere = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "rodizio")
                        Case 3
                            tbLojaTransfere = stBaseretaguarda.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "mp_autolojatransfere", "rodizio")
                    End Select

                End If
                tbAutoRecusa = stBaseretaguarda.carrega_cadastro_padrao_int_2order(VariaveisPublicas.wn_wregcliente, "mp_autorecusa", "*", "codigo", "", "cod_pedido", wn_codigopedido)

                tbAutoDirecionamento = stBaseretaguarda.frmMP_AutoTipoDirecionamentoContaCanal(VariaveisPublicas.wn_wregcliente, tbPedido.Rows(0)("cod_canal"), tbPedido.Rows(0)("conta_canal"))
            End If

            ' If tb_Vazia reports any of these tables, the function returns False before any store
            ' is chosen. The Or operator does not short-circuit, so every table is checked.
            If tb_Vazia(tbCBParametros) Or
        tb_Vazia(tbMPParametros) Or
        tb_Vazia(tbEstoque) Or
              tb_Vazia(tbEstoquePendente) Or
              tb_Vazia(tbLoja) Or
              tb_Vazia(tbLojaAtende) Or
              tb_Vazia(tbLojaTransfere) Or
              tb_Vazia(tbAutoDirecionamento) Then
                Return False
            End If


            '******************** prepara o estoque ******************** 

            tbEstoqueTotalItens = New DataTable
            ' tbEstoqueTotalItens gets one row per store and product, filled by
            ' popular_produto_por_loja for each store. The quantity columns are filled in the next
            ' loop.
            tbEstoqueTotalItens.Columns.Add("cod_loja", GetType(Integer))
            tbEstoqueTotalItens.Columns.Add("cod_produto", GetType(Integer))
            tbEstoqueTotalItens.Columns.Add("qtdinicial", GetType(Integer))
            tbEstoqueTotalItens.Columns.Add("qtdpendente", GetType(Integer))
            tbEstoqueTotalItens.Columns.Add("qtdestoque", GetType(Integer))
            tbEstoqueTotalItens.Columns.Add("qtdvenda", GetType(Integer))

            For wi As Integer = 0 To tbLoja.Rows.Count - 1
                popular_produto_por_loja(tbLoja.Rows(wi)("codigo"), tbItensPedido, tbEstoqueTotalItens)
            Next

            For wi As Integer = 0 To tbEstoqueTotalItens.Rows.Count - 1
                Dim rw As DataRow = tbEstoqueTotalItens.Rows(wi)
                ' Available stock is the stock on hand minus pending stock. For example, 10 on
                ' hand and 3 pending give a qtdestoque of 7, and the result goes negative when
                ' pending exceeds stock on hand.
                rw("qtdinicial") = retorna_estoque_produto_loja(rw("cod_loja"), rw("cod_produto"), tbEstoque)
                rw("qtdpendente") = retorna_estoque_produto_loja_pendente(rw("cod_loja"), rw("cod_produto"), tbEstoquePendente)
                rw("qtdestoque") = rw("qtdinicial") - rw("qtdpendente")
            Next


            For wi As Integer = 0 To tbLoja.Rows.Count - 1
                Dim rw As DataRow = tbLoja.Rows(wi)
                ' Each store receives an atende flag and a qtdtotal from the per-item table. Every
                ' choice below accepts only stores whose flag is "S".
                rw("atende") = retorna_possibilidade_atendimento(rw("codigo"), tbEstoqueTotalItens)
                rw("qtdtotal") = retorna_qtdtotal_loja(rw("codigo"), tbEstoqueTotalItens)

            Next

            ' tbEstoqueTotal is filled per product by preencher_tabela_estoque_total and is used
            ' only by mp_registrar_rodizio. The helper runs once per row of tbEstoqueTotalItens,
            ' so it sees each product once for every store.
            Dim tbEstoqueTotal As New DataTable("total")

            tbEstoqueTotal.Columns.Add("cod_produto", GetType(Integer))
            tbEstoqueTotal.Columns.Add("qtdtotal", GetType(Integer))
            For wi As Integer = 0 To tbEstoqueTotalItens.Rows.Count - 1
                Dim rw As DataRow = tbEstoqueTotalItens.Rows(wi)

                preencher_tabela_estoque_total(rw("cod_produto"), tbEstoqueTotalItens, tbEstoqueTotal)
            Next

            tbLojaMaiorEstoque = New DataTable
            ' Clone copies only the schema. The rows are then imported in descending qtdtotal
            ' order, so the first row holds the highest total, which
            ' retornar_loja_maior_estoque_rodizio depends on.
            tbLojaMaiorEstoque = tbLoja.Clone
            Dim rowsx() As DataRow = tbLoja.Select("", "qtdtotal desc")

            For Each row As DataRow In rowsx
                tbLojaMaiorEstoque.ImportRow(row)
            Next


            '***************************************  INICIO DO DIRECIONAMENTO DO PEDIDO ***************************************  

            Dim wn_codlojaatende As Integer = 0
            ' Each store code uses 0 to mean "none chosen yet". Every later stage tests for 0 to
            ' decide whether it should run.
            Dim wn_codlojatransfereorigem As Integer = 0
            Dim wn_codlojatransferedestino As Integer = 0
            Dim wn_codlojarecusa As Integer = 0
            Dim wl_confirmaprioridade As Boolean = False
            ' When automatizarsomenteprioridade is True, the service and transfer stages are
            ' skipped, so only the priority store can be chosen.
            If tbAutoDirecionamento.Rows.Count <> 0 Then
                If tbAutoDirecionamento.Rows(0)("automatizarsomenteprioridade") = True Then
                    wl_confirmaprioridade = True
                End If
            End If
            '******************************************** analisa se tem direcionamento prioritário 
            If tbMPParametros.Rows(0)("auto_prioridade") = True Then
                For wi2 As Integer = 0 To tbLoja.Rows.Count - 1

                    If tbMPParametros.Rows(0)("auto_codlojaprioridade") = tbLoja.Rows(wi2)("codigo") Then
                        If tbLoja.Rows(wi2)("atende") = "S" Then
                            If wl_redirecionar = True Then
                                ' A nonzero result from find_dataset_int for this store in
                                ' tbAutoRecusa is treated as a refusal, so the store is skipped.
                                wn_codlojarecusa = find_dataset_int(tbAutoRecusa, "cod_loja", "codigo", tbLoja.Rows(wi2)("codigo"))
                                If wn_codlojarecusa = 0 Then
                                    wn_codlojaatende = tbLoja.Rows(wi2)("codigo")
                                    Exit For
                                End If
                            Else
                                wn_codlojaatende = tbLoja.Rows(wi2)("codigo")
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If
            '**************** direcionamento de atendimento 
            If (wn_codlojaatende = 0) And (wl_confirmaprioridade = False) Then
                ' The service list is read in its loaded order. The check at the top of each pass
                ' stops the loop once a store is set, so the first eligible store wins.
                For wi2 As Integer = 0 To tbLojaAtende.Rows.Count - 1
                    If wn_codlojaatende <> 0 Then
                        Exit For
                    End If
                    Dim rw As DataRow = tbLojaAtende.Rows(wi2)

                    ' In modes 1 and 3, the store listed in the row is accepted if it is flagged
                    ' "S" and has not refused. The inner Exit For leaves only the store scan. Mode
                    ' 2 ignores the row and asks retornar_loja_maior_estoque_rodizio for the
                    ' serving store with the highest total. That call does not depend on wi2, so a
                    ' refused result, reset to 0, comes back on every pass.
                    Select Case tbMPParametros.Rows(0)("auto_direcionaatende")
                        Case 1, 3
                            For wi3 As Integer = 0 To tbLoja.Rows.Count - 1
                                If rw("cod_loja") = tbLoja.Rows(wi3)("codigo") Then
                                    If tbLoja.Rows(wi3)("atende") = "S" Then
                                        If wl_redirecionar = True Then
                                            wn_codlojarecusa = find_dataset_int(tbAutoRecusa, "cod_loja", "codigo", tbLoja.Rows(wi3)("codigo"))
                                            If wn_codlojarecusa = 0 Then
                                                wn_codlojaatende = tbLoja.Rows(wi3)("codigo")
                                                Exit For
                                            End If
                                        Else
                                            wn_codlojaatende = tbLoja.Rows(wi3)("codigo")
                                            Exit For
                                        End If
                                    End If
                                End If
                            Next
                        Case 2
                            wn_codlojaatende = retornar_loja_maior_estoque_rodizio(tbLojaAtende, tbLojaMaiorEstoque)
                            If wn_codlojaatende <> 0 Then
                                If wl_redirecionar = True Then
                                    wn_codlojarecusa = find_dataset_int(tbAutoRecusa, "cod_loja", "codigo", wn_codlojaatende)
                                    If wn_codlojarecusa <> 0 Then
                                        wn_codlojaatende = 0
                                    End If
                                End If
                            End If
                    End Select

                Next

            End If

            '**************** direcionamento de transferencia 

            If (wn_codlojaatende = 0) And (wl_confirmaprioridade = False) Then

                ' This stage runs only when no store serves directly. The origin must be flagged
                ' "S", and the destination is taken from cod_lojadestino in the same transfer row.
                For wi2 As Integer = 0 To tbLojaTransfere.Rows.Count - 1

                    If wn_codlojatransfereorigem <> 0 Then
                        Exit For
                    End If

                    Dim rw As DataRow = tbLojaTransfere.Rows(wi2)

                    Select Case tbMPParametros.Rows(0)("auto_direcionatransfere")
                        Case 1, 3
                            For wi3 As Integer = 0 To tbLoja.Rows.Count - 1
                                If rw("cod_loja") = tbLoja.Rows(wi3)("codigo") Then
                                    If tbLoja.Rows(wi3)("atende") = "S" Then
                                        If wl_redirecionar = True Then
                                            wn_codlojarecusa = find_dataset_int(tbAutoRecusa, "cod_loja", "codigo", tbLoja.Rows(wi3)("codigo"))
                                            If wn_codlojarecusa = 0 Then
                                                wn_codlojatransfereorigem = tbLoja.Rows(wi3)("codigo")
                                                wn_codlojatransferedestino = rw("cod_lojadestino")
                                                Exit For
                                            End If
                                        Else
                                            wn_codlojatransfereorigem = tbLoja.Rows(wi3)("codigo")
                                            wn_codlojatransferedestino = rw("cod_lojadestino")
                                            Exit For
                                        End If
                                    End If
                                End If
                            Next
                        ' Mode 2 takes the serving store with the highest total as the origin. It
                        ' then looks up a destination with retornar_destino_transferencia, and if
                        ' no transfer row exists for that origin, the origin is reset to 0.
                        Case 2
                            wn_codlojatransfereorigem = retornar_loja_maior_estoque_rodizio(tbLojaTransfere, tbLojaMaiorEstoque)
                            If wn_codlojatransfereorigem <> 0 Then
                                If wl_redirecionar = True Then
                                    wn_codlojarecusa = find_dataset_int(tbAutoRecusa, "cod_loja", "codigo", wn_codlojatransfereorigem)
                                    If wn_codlojarecusa <> 0 Then
                                        wn_codlojatransfereorigem = 0
                                    End If
                                End If
                            End If
                            If wn_codlojatransfereorigem <> 0 Then
                                wn_codlojatransferedestino = retornar_destino_transferencia(wn_codlojatransfereorigem, tbLojaTransfere)
                                If wn_codlojatransferedestino = 0 Then
                                    wn_codlojatransfereorigem = 0
                                End If
                            End If
                    End Select
                Next

            End If

            ' A nonzero serving store takes precedence, because
            ' mp_criar_atendimento_transferencias switches to a transfer only when
            ' wn_codlojaatende is 0.
            If (wn_codlojaatende <> 0) Or (wn_codlojatransfereorigem <> 0) Then
                If mp_criar_atendimento_transferencias(wn_codlojaatende, wn_codlojatransfereorigem, wn_codlojatransferedestino, wn_codigopedido, tbPedido.Rows(0)("cod_status"), tbItensPedido, tbLoja, tbCBParametros) Then
                    wl_confirmado = True
                End If
            End If

            ' The rotation is recorded only after the service accepts the change, so a rejected
            ' attempt leaves the rotation data untouched.
            If wl_confirmado = True Then
                mp_registrar_rodizio(wn_codigopedido, wn_codlojaatende, wn_codlojatransfereorigem, tbEstoqueTotal)
            End If

            '*************************************************************************************************************
            Return wl_confirmado
        Catch ex As Exception
            ' This handler does not see failures in the remote calls of
            ' mp_criar_atendimento_transferencias, because that function catches them and returns
            ' False.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Among the stores flagged "S", the function keeps those that share the highest qtdtotal and
    ''' returns 0 when none are flagged. For example, with totals A=12, B=12 and C=5, C is dropped.
    ''' Whichever of A and B comes first by cod_loja in tbLojaAtende is returned, or A if neither
    ''' appears there.
    ''' </summary>
    Public Function retornar_loja_maior_estoque_rodizio(ByVal tbLojaAtende As DataTable, ByVal tbMaiorEstoque As DataTable) As Integer
        retornar_loja_maior_estoque_rodizio = 0
        Dim tbLojaMaiorEstoqueTotal As New DataTable
        tbLojaMaiorEstoqueTotal.Columns.Add("codigo", GetType(Integer))
        tbLojaMaiorEstoqueTotal.Columns.Add("qtdtotal", GetType(Integer))
        For wi As Integer = 0 To tbMaiorEstoque.Rows.Count - 1
            Dim rw As DataRow = tbMaiorEstoque.Rows(wi)
            If rw("atende") = "S" Then
                tbLojaMaiorEstoqueTotal.Rows.Add()
                tbLojaMaiorEstoqueTotal.Rows(tbLojaMaiorEstoqueTotal.Rows.Count - 1)("codigo") = rw("codigo")
                tbLojaMaiorEstoqueTotal.Rows(tbLojaMaiorEstoqueTotal.Rows.Count - 1)("qtdtotal") = rw("qtdtotal")
            End If
        Next

        If tbLojaMaiorEstoqueTotal.Rows.Count = 0 Then
            Exit Function
        End If

        ' The highest total is read from the first kept row, which is valid only because
        ' tbMaiorEstoque arrives sorted in descending order.
        Dim wn_qtdtotal As Integer = tbLojaMaiorEstoqueTotal.Rows(0)("qtdtotal")


        ' The loop runs backwards because Delete on a newly added row removes it from the
        ' collection at once, which would shift the indexes still to be visited.
        For wi As Integer = tbLojaMaiorEstoqueTotal.Rows.Count - 1 To 0 Step -1

            Dim rw As DataRow = tbLojaMaiorEstoqueTotal.Rows(wi)

            If rw("qtdtotal") <> wn_qtdtotal Then
                rw.Delete()
            End If

        Next
        ' AcceptChanges commits any pending deletions, so Rows.Count counts only the tied stores.
        tbLojaMaiorEstoqueTotal.AcceptChanges()

        ' A single top store is returned without consulting the rotation list.
        If tbLojaMaiorEstoqueTotal.Rows.Count = 1 Then
            retornar_loja_maior_estoque_rodizio = tbLojaMaiorEstoqueTotal.Rows(0)("codigo")
            Exit Function
        End If

        ' The outer loop stops once a match is found, so the result is the tied store that
        ' appears first in the rotation table.
        For wi As Integer = 0 To tbLojaAtende.Rows.Count - 1
            If retornar_loja_maior_estoque_rodizio <> 0 Then
                Exit For
            End If
            Dim rw As DataRow = tbLojaAtende.Rows(wi)
            For wi2 As Integer = 0 To tbLojaMaiorEstoqueTotal.Rows.Count - 1
                If rw("cod_loja") = tbLojaMaiorEstoqueTotal.Rows(wi2)("codigo") Then
                    retornar_loja_maior_estoque_rodizio = tbLojaMaiorEstoqueTotal.Rows(wi2)("codigo")
                    Exit For
                End If
            Next
        Next

        ' This is the fallback when none of the tied stores appears in the rotation list: the
        ' first tied row is returned.
        If retornar_loja_maior_estoque_rodizio = 0 Then
            retornar_loja_maior_estoque_rodizio = tbLojaMaiorEstoqueTotal.Rows(0)("codigo")
        End If

    End Function
    ''' <summary>
    ''' The function returns the cod_lojadestino of the first transfer row whose cod_loja matches
    ''' the origin, or 0 when there is no such row. The caller treats 0 as "no transfer".
    ''' </summary>
    Public Function retornar_destino_transferencia(ByVal wn_lojaorigem As Integer, ByVal tbLojaTransfere As DataTable) As Integer
        retornar_destino_transferencia = 0
        For wi As Integer = 0 To tbLojaTransfere.Rows.Count - 1
            Dim rw As DataRow = tbLojaTransfere.Rows(wi)
            If rw("cod_loja") = wn_lojaorigem Then
                retornar_destino_transferencia = rw("cod_lojadestino")
                Exit For
            End If
        Next

    End Function

    ''' <summary>
    ''' A nonzero wn_lojaatende triggers a status change naming that store; 0 triggers a transfer
    ''' from the origin to the destination. wn_codstatusde is the order's current status, sent as
    ''' the "from" status. The function returns True once the remote call succeeds and its first row
    ''' has vf set, whatever happens to the SMS.
    ''' </summary>
    Public Function mp_criar_atendimento_transferencias(ByVal wn_lojaatende As Integer, ByVal wn_lojatransfereorigem As Integer, ByVal wn_lojatransferedestino As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codstatusde As Integer, ByVal tbItensPedido As DataTable, ByVal tbLoja As DataTable, ByVal tbCBParametros As DataTable) As Boolean
        Dim tbCabec As New DataTable("cabec")
        Dim tbItem As New DataTable("item")
        Dim wn_codstatus As Integer = 4
        Dim wl_transferencia As Boolean = False
        '*******************************************************************
        If wn_lojaatende = 0 Then
            wl_transferencia = True
            ' The target status is 4 when a store serves the order and 5 when it is transferred.
            wn_codstatus = 5
        End If
        Dim wc_observacao As String = "PROCESSO AUTOMÁTICO"
        Dim wl_sucesso As Boolean
        Dim tbretorno As DataTable
        '***************************** prepara cabecalho e itens transferencia *******************************
        If wl_transferencia Then
            ' The transfer header has one row with the exit store, the entry store and the total
            ' quantity. Each item row carries a product and its qtd, and chave is left unset.
            tbCabec.Columns.Add("cod_lojasaida", GetType(Integer))
            tbCabec.Columns.Add("cod_lojaentrada", GetType(Integer))
            tbCabec.Columns.Add("qtde_total", GetType(Integer))
            tbItem.Columns.Add("chave", GetType(Integer))
            tbItem.Columns.Add("cod_produto", GetType(Integer))
            tbItem.Columns.Add("qtde_original", GetType(Integer))
            Dim wn_qtdtotal As Integer = 0
            For wi2 As Integer = 0 To tbItensPedido.Rows.Count - 1
                Dim rw As DataRow = tbItensPedido.Rows(wi2)

                tbItem.Rows.Add()
                tbItem.Rows(tbItem.Rows.Count - 1)("cod_produto") = rw("cod_produto")
                tbItem.Rows(tbItem.Rows.Count - 1)("qtde_original") = rw("qtd")
                ' For example, items with qtd 2 and 3 give a qtde_total of 5.
                wn_qtdtotal += rw("qtd")
            Next

            tbCabec.Rows.Add()
            tbCabec.Rows(tbCabec.Rows.Count - 1)("cod_lojasaida") = wn_lojatransfereorigem
            tbCabec.Rows(tbCabec.Rows.Count - 1)("cod_lojaentrada") = wn_lojatransferedestino
            tbCabec.Rows(tbCabec.Rows.Count - 1)("qtde_total") = wn_qtdtotal
        End If

        '******************************************** registra processo *************************************************

        wl_sucesso = True
        tbretorno = New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                If wl_transferencia Then
                    ' frmMP_PedidoMudaStatus receives the serving store code in three argument
                    ' positions.
                    tbretorno = WebServiceLocal.frmMP_AceitarGerarTransferencia(VariaveisPublicas.wn_wregcliente, wn_codigopedido, wn_codstatusde, wn_codstatus, stUsuario.codigo, wc_observacao, tbCabec, tbItem)
                Else
                    tbretorno = WebServiceLocal.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, wn_codigopedido, wn_codstatusde, wn_codstatus, stUsuario.codigo, wn_lojaatende, wc_observacao, wn_lojaatende, wn_lojaatende)
                End If
            Catch ex As Exception
                ' A remote failure is caught silently here and becomes a False return through the
                ' check below. No message is reported, unlike in mp_direcionar_pedido.
                wl_sucesso = False

            Finally

            End Try
        Else
            Try
                Dim stbaseretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                stbaseretaguarda = criar_obj_web(0)
                If wl_transferencia Then
                    tbretorno = stbaseretaguarda.frmMP_AceitarGerarTransferencia(VariaveisPublicas.wn_wregcliente, wn_codigopedido, wn_codstatusde, wn_codstatus, stUsuario.codigo, wc_observacao, tbCabec, tbItem)
                Else
                    tbretorno = stbaseretaguarda.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, wn_codigopedido, wn_codstatusde, wn_codstatus, stUsuario.codigo, wn_lojaatende, wc_observacao, wn_lojaatende, wn_lojaatende)
                End If
            Catch ex As Exception
                wl_sucesso = False

            Finally

            End Try
        End If

        If wl_sucesso = False Then
            Return False
        End If
        ' vf in the first row of the returned table is the service's acceptance flag. When it is
        ' False, no SMS is sent.
        If tbretorno.Rows(0)("vf") = False Then
            Return False
        End If

        '******************** envia sms 

        Dim wn_codlojasms As Integer

        ' The SMS goes to the serving store or, for a transfer, to the destination store.
        wn_codlojasms = wn_lojaatende

        If wn_codlojasms = 0 Then
            wn_codlojasms = wn_lojatransferedestino
        End If

        ' Both phone numbers are read from the store rows loaded earlier, and a number that is
        ' blank after Trim is skipped.
        Dim wc_fone1 As String = find_dataset(tbLoja, "codigo", "fonesmsmp1", wn_codlojasms)
        Dim wc_fone2 As String = find_dataset(tbLoja, "codigo", "fonesmsmp2", wn_codlojasms)

        wc_fone1 = Trim(wc_fone1)
        wc_fone2 = Trim(wc_fone2)


        If wc_fone1 <> "" Then
            ' Each message has its own Try with an empty Catch, so a failure on one phone neither
            ' blocks the other nor changes the result.
            Try
                enviar_sms_aviso(wc_fone1, wn_codigopedido, tbCBParametros)

            Catch ex As Exception

            End Try
        End If



        If wc_fone2 <> "" Then
            Try
                enviar_sms_aviso(wc_fone2, wn_codigopedido, tbCBParametros)

            Catch ex As Exception

            End Try
        End If


        ' True is returned once the service has accepted the change, whether or not any SMS was
        ' sent.
        Return True

    End Function



End Module
