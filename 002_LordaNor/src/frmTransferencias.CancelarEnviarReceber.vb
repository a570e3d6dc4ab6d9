' Toolbar handlers on the transfer list act on the transfer selected in GridView1 and move it
' between status codes 1 to 4, which the messages call PENDENTE, AUTORIZADO, ENVIADO and RECEBIDO.
' Most handlers follow the same order: check the row, check the marketplace block, check the
' status, ask for confirmation, send a request to the server, and only then copy the change into
' the matching tbtransferencia row. Generic updates and deletes are described as a pair of tables
' built with the tabelas_IUD helpers, while sending and receiving use dedicated server methods.
' The server is reached through WebServiceLocal when wc_tipoacesso is "D", and otherwise through
' the SOAP client returned by criar_obj_web(0). The outcome is read from the first row of the
' returned table: its vf flag, plus mensagem when vf is False.
Imports DevExpress.XtraBars

Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cancels an authorization by moving status 2 back to 1 on the server, then applies the same
    ''' change to the local row.
    ''' </summary>
    Private Sub cmdCancelarAutorizacao_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdCancelarAutorizacao.ItemClick

        ' Both guards run before any row is read, so a missing selection or an active marketplace
        ' block stops the handler before anything is sent.
        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub

        ' The With block keeps one row reference, taken from the wn_linhadev(GridView1) index, so
        ' the status check, the confirmation and the local update after the server call all touch
        ' the same tbtransferencia row.
        With tbtransferencia.Rows(wn_linhadev(GridView1))

            ' Only status 2 is accepted. For example, a row at status 3 gets the warning and no
            ' request is built.
            If Not .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Apenas Transferências com Status AUTORIZADO podem ter a Autorização Cancelada.")
                Exit Sub
            End If


            If Not confirma("Cancelar", "Pode Cancelar a Autorização da Transferência nº " & .Item("codigo") & " ?") Then
                Exit Sub
            End If

            Dim wb_erro As Boolean

            Dim tb_dados As DataTable
            Dim tb_campos As DataTable
            Dim tb_resposta As DataTable

            ' The code is copied into a local Integer because the update description needs it as
            ' the key value for the transferencia row.
            Dim codigo As Integer = .Item("codigo")

            tb_dados = New DataTable("tabelas")
            tb_campos = New DataTable("campos")
            ' tabelas_IUD_criar prepares both tables before any entry is added. tb_dados lists the
            ' affected table and key, and tb_campos lists the columns to change.
            tabelas_IUD_criar(tb_dados, tb_campos)

            ' Builds one "update" on transferencia, keyed by codigo. The single field below sets
            ' cod_status to 1.
            tabelas_IUD_inserirtabela(tb_dados, "update", "transferencia", "codigo", codigo)
            tabelas_IUD_inserircampo(tb_campos, "transferencia", "cod_status", "Int", 1, Today, "", 0, False)

            ' wb_erro starts True and is set to False only when the server call throws. A False
            ' value here therefore means the server could not be reached, not that the server
            ' refused the change.
            wb_erro = True
            tb_resposta = New DataTable()

            ' Access type "D" calls WebServiceLocal directly. Any other value builds a client
            ' through criar_obj_web(0), and both paths then call the same method with the same
            ' arguments.
            If wc_tipoacesso = "D" Then

                Try
                    exibir_aguardando()
                    tb_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    ' fechar_aguardando sits in Finally, so the waiting indicator opened by
                    ' exibir_aguardando closes whether or not the call throws.
                    fechar_aguardando()
                End Try

            Else

                Try
                    exibir_aguardando()
                    Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    vwk_webLordaNorRetaguarda = criar_obj_web(0)

                    tb_resposta = vwk_webLordaNorRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            ' Connection failures are handled first, so the response table is read only after a
            ' call has actually returned.
            If Not wb_erro Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' A False vf in the first response row means the server rejected the change. Its
            ' mensagem is shown, and the local row stays as it was.
            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            ' The local row is changed only after the server accepts. AcceptChanges then marks the
            ' row as unchanged, so the table records this edit as already saved rather than
            ' pending.
            .Item("cod_status") = 1
            .AcceptChanges()

        End With

    End Sub

    ''' <summary>
    ''' Deletes the selected transfer and its items on the server, then removes the row from
    ''' tbtransferencia.
    ''' </summary>
    Private Sub cmdExcluirTransferencia_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub

        With tbtransferencia.Rows(wn_linhadev(GridView1))

            ' Any status other than 1 is refused, except for the user handled in the branch below.
            If Not .Item("cod_status") = 1 Then

                ' Only the user described as VELMEREX may delete a transfer that is not PENDENTE,
                ' and only after a second confirmation.
                If stUsuario.descricao = "VELMEREX" Then
                    If Not confirma("Atenção!", "Esta transferência não está com status PENDENTE. Deseja mesmo continuar ?") Then
                        Exit Sub
                    End If
                Else
                    mensagem("Atenção!", "Apenas Transferências com Status PENDENTE podem ser excluídas.")
                    Exit Sub
                End If

            End If


            ' This confirmation applies to every deletion. For a non-pending transfer it is the
            ' second prompt.
            If Not confirma("Excluir", "Pode excluir Transferência nº " & .Item("codigo") & " ?") Then
                Exit Sub
            End If

            Dim wb_erro As Boolean

            Dim tb_dados As DataTable
            Dim tb_campos As DataTable
            Dim tb_resposta As DataTable

            Dim codigo As Integer = .Item("codigo")

            tb_dados = New DataTable("tabelas")
            tb_campos = New DataTable("campos")
            tabelas_IUD_criar(tb_dados, tb_campos)

            ' Item rows keyed by cod_transferencia are listed before the header row keyed by
            ' codigo. No fields are added, because a delete needs only the table and key.
            tabelas_IUD_inserirtabela(tb_dados, "delete", "transferencia_item", "cod_transferencia", codigo)
            tabelas_IUD_inserirtabela(tb_dados, "delete", "transferencia", "codigo", codigo)

            wb_erro = True
            tb_resposta = New DataTable()

            If wc_tipoacesso = "D" Then

                Try
                    exibir_aguardando()
                    tb_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            Else

                Try
                    exibir_aguardando()
                    Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    vwk_webLordaNorRetaguarda = criar_obj_web(0)

                    tb_resposta = vwk_webLordaNorRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            If Not wb_erro Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            ' Delete marks the row as deleted, and the AcceptChanges on the table that follows
            ' removes it. The grid bound to tbtransferencia then no longer shows it.
            .Delete()
            tbtransferencia.AcceptChanges()

        End With

    End Sub

    ''' <summary>
    ''' Fills the shared stTransferencia with this transfer's code, operacao "P" and confirma False
    ''' before the modal frmTransferenciaIncluir is shown. No server call or status check happens
    ''' here.
    ''' </summary>
    Private Sub cmdImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbtransferencia.Rows(wn_linhadev(GridView1))

            stTransferencia.confirma = False
            stTransferencia.codigo = .Item("codigo")
            stTransferencia.operacao = "P"

        End With

        frmTransferenciaIncluir.ShowDialog()

    End Sub

    Private Sub cmdImprimirLista_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' An empty grid returns early, so botao_imprimir is never called with no rows.
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Transferências", True)
    End Sub

    ''' <summary>
    ''' Changes the origin store (cod_lojasaida) and destination store (cod_lojaentrada). Only
    ''' received transfers (status 4) are blocked, so statuses 1, 2 and 3 can all be edited.
    ''' </summary>
    Private Sub cmdOrigemDestino_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdOrigemDestino.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub

        With tbtransferencia.Rows(wn_linhadev(GridView1))

            If .Item("cod_status") = 4 Then
                mensagem("Atenção!", "Transferências com Status RECEBIDO não podem ter a origem e destino alteradas.")
                Exit Sub
            End If

            stTransferencia.codigo = .Item("codigo")

            ' The current stores are loaded into stOrigemDestino before the dialog opens. The
            ' dialog therefore starts from this row's values, and the same fields carry the chosen
            ' values back.
            stOrigemDestino.origem = .Item("cod_lojasaida")
            stOrigemDestino.destino = .Item("cod_lojaentrada")

        End With

        ' confirma is reset to False before ShowDialog, so closing the dialog without confirming
        ' leaves it False and the handler stops.
        stOrigemDestino.confirma = False
        frmTransferenciaOrigemDestino.ShowDialog()

        If Not stOrigemDestino.confirma Then
            Exit Sub
        End If


        ' The row is fetched again after the modal dialog rather than kept from the first With
        ' block. The index comes from wn_linhadev(GridView1) as it stands at this point.
        With tbtransferencia.Rows(wn_linhadev(GridView1))
            ' Both stores must match for the change to count as "no change". For example, origin 3
            ' and destination 5 returned unchanged give the warning, while origin 3 and
            ' destination 6 go on to the update.
            If stOrigemDestino.origem = .Item("cod_lojasaida") And stOrigemDestino.destino = .Item("cod_lojaentrada") Then
                mensagem("Atenção!", "Não houve alteração na origem/destino.")
                Exit Sub
            End If
        End With

        If Not confirma("Origem/Destino", "Confirma alteração da origem/destino ?") Then
            Exit Sub
        End If

        Dim wb_erro As Boolean

        Dim tb_dados As DataTable
        Dim tb_campos As DataTable
        Dim tb_resposta As DataTable


        tb_dados = New DataTable("tabelas")
        tb_campos = New DataTable("campos")
        tabelas_IUD_criar(tb_dados, tb_campos)

        ' The key comes from stTransferencia.codigo, which was set before the dialog opened,
        ' rather than from the row. Both new store codes go into the same update as two Int
        ' fields.
        tabelas_IUD_inserirtabela(tb_dados, "update", "transferencia", "codigo", stTransferencia.codigo)
        tabelas_IUD_inserircampo(tb_campos, "transferencia", "cod_lojasaida", "Int", stOrigemDestino.origem, Today, "", 0, False)
        tabelas_IUD_inserircampo(tb_campos, "transferencia", "cod_lojaentrada", "Int", stOrigemDestino.destino, Today, "", 0, False)

        wb_erro = True
        tb_resposta = New DataTable()

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tb_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vwk_webLordaNorRetaguarda = criar_obj_web(0)

                tb_resposta = vwk_webLordaNorRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wb_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb_resposta.Rows(0).Item("vf") = False Then
            erro_comum(tb_resposta.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The new stores are written locally only after vf is True, and AcceptChanges keeps the
        ' row from appearing as a pending edit.
        With tbtransferencia.Rows(wn_linhadev(GridView1))
            .Item("cod_lojasaida") = stOrigemDestino.origem
            .Item("cod_lojaentrada") = stOrigemDestino.destino
            .AcceptChanges()
        End With

    End Sub


    ''' <summary>
    ''' Sends an authorized transfer (status 2) through the server method
    ''' frmTransfencias_efetivar_saida_provisorio. That method receives only the transfer code and
    ''' the current user's code.
    ''' </summary>
    Private Sub cmdProvisorioEnviarTransferencia_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdProvisorioEnviarTransferencia.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub

        With tbtransferencia.Rows(wn_linhadev(GridView1))

            If Not .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Apenas Transferências com Status AUTORIZADO podem ser Enviadas.")
                Exit Sub
            End If

            If Not confirma("Enviar", "Confirma Envio da Transferência nº " & .Item("codigo") & " ?") Then
                Exit Sub
            End If

            Dim wb_erro As Boolean

            Dim tb_resposta As DataTable

            Dim codigo As Integer = .Item("codigo")

            wb_erro = True
            tb_resposta = New DataTable()

            If wc_tipoacesso = "D" Then

                Try
                    exibir_aguardando()
                    ' No field tables are built here. The server method takes the transfer code
                    ' and stUsuario.codigo, and the outcome is still read from vf and mensagem in
                    ' the first response row.
                    tb_resposta = WebServiceLocal.frmTransfencias_efetivar_saida_provisorio(wn_wregcliente, codigo, stUsuario.codigo)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            Else

                Try
                    exibir_aguardando()
                    Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    vwk_webLordaNorRetaguarda = criar_obj_web(0)

                    tb_resposta = vwk_webLordaNorRetaguarda.frmTransfencias_efetivar_saida_provisorio(wn_wregcliente, codigo, stUsuario.codigo)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            If Not wb_erro Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            ' On success the row gets today's local date as dtsaida, the current user as
            ' usuario_saida and status 3. These values are set on the client; none come from the
            ' response.
            .Item("dtsaida") = Today
            .Item("usuario_saida") = stUsuario.codigo
            .Item("cod_status") = 3
            .AcceptChanges()

        End With

    End Sub

    ''' <summary>
    ''' Receives a sent transfer (status 3). A driver must be chosen in frmTransferenciaMotorista
    ''' before the confirmation prompt appears.
    ''' </summary>
    Private Sub cmdProvisorioReceberTransferencia_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdProvisorioReceberTransferencia.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub


        With tbtransferencia.Rows(wn_linhadev(GridView1))

            If Not .Item("cod_status") = 3 Then
                mensagem("Atenção!", "Apenas Transferências com Status ENVIADO podem ser Recebidas.")
                Exit Sub
            End If

            ' Resetting stMotorista.confirma before the dialog means a dialog closed without
            ' confirming stops the receipt. stMotorista.codigo is read only after a confirmed
            ' choice.
            stMotorista.confirma = False
            frmTransferenciaMotorista.ShowDialog()
            If Not stMotorista.confirma Then
                Exit Sub
            End If

            If Not confirma("Enviar", "Confirma Recebimento da Transferência nº " & .Item("codigo") & " ?") Then
                Exit Sub
            End If

            ' find_dataset is called with tbloja, "codigo", "LojaMovEstoque" and the destination
            ' store code. Its result, i_loja, is passed to the server together with both store
            ' codes.
            Dim i_loja As Integer = find_dataset(tbloja, "codigo", "LojaMovEstoque", .Item("cod_lojaentrada"))

            Dim wb_erro As Boolean

            Dim tb_resposta As DataTable

            Dim i_codigo As Integer = .Item("codigo")

            wb_erro = True
            tb_resposta = New DataTable()

            If wc_tipoacesso = "D" Then

                Try
                    exibir_aguardando()
                    ' The entry call takes the transfer code, the user, the chosen driver, the
                    ' origin and destination stores from the row, and i_loja, in that order. The
                    ' SOAP path below passes the same list.
                    tb_resposta = WebServiceLocal.frmTransfencias_efetivar_entrada_provisorio(wn_wregcliente, i_codigo, stUsuario.codigo,
                                                                                              stMotorista.codigo, .Item("cod_lojasaida"),
                                                                                              .Item("cod_lojaentrada"), i_loja)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            Else

                Try
                    exibir_aguardando()
                    Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    vwk_webLordaNorRetaguarda = criar_obj_web(0)

                    tb_resposta = vwk_webLordaNorRetaguarda.frmTransfencias_efetivar_entrada_provisorio(wn_wregcliente, i_codigo, stUsuario.codigo,
                                                                                                         stMotorista.codigo, .Item("cod_lojasaida"),
                                                                                                         .Item("cod_lojaentrada"), i_loja)
                Catch ex As Exception
                    wb_erro = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            If Not wb_erro Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            If tb_resposta.Rows(0).Item("vf") = False Then
                erro_comum(tb_resposta.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            ' After acceptance the row records today's date as dtentrada, the receiving user, the
            ' driver and status 4. Status 4 blocks the later store change and the return to
            ' pending.
            .Item("dtentrada") = Today
            .Item("usuario_entrada") = stUsuario.codigo
            .Item("cod_status") = 4
            .Item("cod_motorista") = stMotorista.codigo
            .AcceptChanges()

        End With

    End Sub

    ''' <summary>
    ''' Returns a transfer to status 1 from any status except 1 and 4, which means only statuses 2
    ''' and 3 pass both checks.
    ''' </summary>
    Private Sub cmdRetornarPendente_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdRetornarPendente.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        If bloqueio_operacoes_marketplace() Then Exit Sub

        With tbtransferencia.Rows(wn_linhadev(GridView1))

            If .Item("cod_status") = 1 Then
                mensagem("Atenção!", "Esta Transferência já está com Status PENDENTE.")
                Exit Sub
            End If

            If .Item("cod_status") = 4 Then
                mensagem("Atenção!", "Esta Transferência já foi recebida. Não pode ser colocada como PENDENTE.")
                Exit Sub
            End If

            ' Only the code is kept from the row. The confirmation and the request both happen
            ' outside the With block and use stTransferencia.codigo.
            stTransferencia.codigo = .Item("codigo")

        End With

        If Not confirma("Alterar", "Confirma status da transferêcia como PENDENTE ?") Then
            Exit Sub
        End If

        Dim wb_erro As Boolean

        Dim tb_dados As DataTable
        Dim tb_campos As DataTable
        Dim tb_resposta As DataTable

        tb_dados = New DataTable("tabelas")
        tb_campos = New DataTable("campos")
        tabelas_IUD_criar(tb_dados, tb_campos)

        tabelas_IUD_inserirtabela(tb_dados, "update", "transferencia", "codigo", stTransferencia.codigo)
        ' The update contains only cod_status = 1. No other column is included, so dtsaida and
        ' usuario_saida are not touched by this request.
        tabelas_IUD_inserircampo(tb_campos, "transferencia", "cod_status", "Int", 1, Today, "", 0, False)

        wb_erro = True
        tb_resposta = New DataTable()

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tb_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vwk_webLordaNorRetaguarda = criar_obj_web(0)

                tb_resposta = vwk_webLordaNorRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tb_dados, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_erro = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wb_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb_resposta.Rows(0).Item("vf") = False Then
            erro_comum(tb_resposta.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The row is looked up again through wn_linhadev(GridView1). The AcceptChanges inside uses
        ' a second lookup of the same index instead of the With reference.
        With tbtransferencia.Rows(wn_linhadev(GridView1))
            .Item("cod_status") = 1
            tbtransferencia.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End With

    End Sub

    ''' <summary>
    ''' Loads quantities and values transferred from the server for every row in tbtransferencia
    ''' whose status is 3 or 4, no matter which row is selected.
    ''' </summary>
    Private Sub cmdCarregarQtd_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdCarregarQtd.ItemClick

        If tbtransferencia.Rows.Count = 0 Then Exit Sub

        If Not confirma("Carregar", "Deseja carregar quantidades e valores transferidos ?") Then
            Exit Sub
        End If

        Dim i_ln As Integer
        ' The request table holds one row per sent or received transfer. qtd_transferida and
        ' valor_transferido are set to 0 here and are sent with these placeholder values.
        Dim tb_dados As New DataTable("codigos")
        tb_dados.Columns.Add("codigo", GetType(Integer))
        tb_dados.Columns.Add("qtd_transferida", GetType(Integer))
        tb_dados.Columns.Add("valor_transferido", GetType(Single))

        For i_ln = 0 To tbtransferencia.Rows.Count - 1
            With tbtransferencia.Rows(i_ln)
                ' Only statuses 3 and 4 are sent. For example, with rows at statuses 1, 3, 4 and
                ' 2, the request holds two codes.
                If .Item("cod_status") = 3 Or .Item("cod_status") = 4 Then
                    tb_dados.Rows.Add()
                    tb_dados.Rows(tb_dados.Rows.Count - 1).Item("codigo") = .Item("codigo")
                    tb_dados.Rows(tb_dados.Rows.Count - 1).Item("qtd_transferida") = 0
                    tb_dados.Rows(tb_dados.Rows.Count - 1).Item("valor_transferido") = 0
                End If
            End With
        Next
        tb_dados.AcceptChanges()

        Dim tb_resposta As New DataTable()

        ' A single Try covers the call, the empty check and the merge, so any exception, including
        ' one from the merge loops, is shown through erro_comum(ex.Message).
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tb_resposta = WebServiceLocal.frmTransferenciaQuantidadeTransferida(wn_wregcliente, tb_dados)

            Else
                Dim vwk_webLordaNorRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vwk_webLordaNorRetaguarda = criar_obj_web(0)

                tb_resposta = vwk_webLordaNorRetaguarda.frmTransferenciaQuantidadeTransferida(wn_wregcliente, tb_dados)

            End If

            ' The waiting indicator is closed here on success and again in Catch on failure,
            ' because this block has no Finally.
            fechar_aguardando()

            ' An empty response is treated as a failure. The handler exits without changing
            ' tbtransferencia.
            If tb_Vazia(tb_resposta) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' Each response row is matched to a local row by codigo with a linear scan. Exit For
            ' stops the inner loop at the first match, so 2 response rows against 100 local rows
            ' take at most 200 comparisons. Local rows with no matching response row keep their
            ' previous values.
            For i_ln = 0 To tb_resposta.Rows.Count - 1
                For i As Integer = 0 To tbtransferencia.Rows.Count - 1
                    With tbtransferencia.Rows(i)

                        If tb_resposta.Rows(i_ln).Item("codigo") = .Item("codigo") Then
                            .Item("qtd_transferida") = tb_resposta.Rows(i_ln).Item("qtd_transferida")
                            .Item("valor_transferido") = tb_resposta.Rows(i_ln).Item("valor_transferido")
                            Exit For
                        End If
                    End With
                Next
            Next

            ' AcceptChanges marks the loaded values as unchanged, because they came from the
            ' server and are not edits.
            tbtransferencia.AcceptChanges()


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub cmdPercentualLoja_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdPercentualLoja.ItemClick
        ' Opens frmTransferenciaPercentual as a modal dialog; nothing is read from it afterwards.
        frmTransferenciaPercentual.ShowDialog()
    End Sub


    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved under the form's Name, which is the same key
        ' excluir_layout_grid uses below.
        Call salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Call excluir_layout_grid(Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Dispose releases the form and closes it without a confirmation prompt.
        Me.Dispose()
    End Sub

End Class
