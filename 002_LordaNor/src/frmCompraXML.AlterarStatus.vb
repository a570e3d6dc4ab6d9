' Handles the toolbar actions of the purchase XML repository form, each of which reads or edits
' rows of tbRepositorio as shown in GridView1. The server-backed actions share one path:
' wc_tipoacesso picks between a direct call ("D") and the same-named method on the web client from
' criar_obj_web(0), and the reply's row 0 gives success in column vf and error text in mensagem. A
' local row is changed only after a successful reply, so the grid matches what the server
' accepted. The marcar column drives batch work: the marking actions set it, and
' cmdAlterarMarcados and alterar_status read it. stRepositorioXML carries values to and from the
' dialog forms.
Partial Public Class frmCompraXML
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdMarcarSelecionados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcarSelecionados.ItemClick
        ' selecionar linhas do grid e marcar
        If GridView1.SelectedRowsCount = 0 Then Exit Sub
        ' Loops over view row handles, and GetDataSourceRowIndex maps each one to its
        ' tbRepositorio index, so a sorted or filtered grid still marks the right records.
        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(i) Then
                With tbRepositorio.Rows(GridView1.GetDataSourceRowIndex(i))
                    .Item("marcar") = True
                End With
            End If
        Next
        ' Commits binding and in-grid edits so the new marcar values are in the table before
        ' anything reads them.
        RepositorionfeBindingSource.EndEdit()
        GridView1.PostEditor()

    End Sub

    Private Sub cmdMarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcar.ItemClick
        ' Marks every table row, including rows hidden by a grid filter, because marcar_desmarcar
        ' walks tbRepositorio rather than the view.
        marcar_desmarcar(True)

    End Sub

    Private Sub cmdDesmarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDesmarcar.ItemClick
        marcar_desmarcar(False)
    End Sub

    ''' <summary>
    ''' Sets marcar to wl_status on every row of tbRepositorio, ignoring selection and filter, and
    ''' always returns True. On an empty table it only commits the edits.
    ''' </summary>
    Public Function marcar_desmarcar(wl_status As Boolean) As Boolean
        ' marcar ou desmarcar
        Dim i As Integer
        For i = 0 To tbRepositorio.Rows.Count - 1
            With tbRepositorio.Rows(i)
                .Item("marcar") = wl_status
            End With
        Next
        RepositorionfeBindingSource.EndEdit()
        GridView1.PostEditor()
        Return True

    End Function

    Private Sub cmdAlterarMarcados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarMarcados.ItemClick
        ' alterar status dos marcados

        RepositorionfeBindingSource.EndEdit()
        ' Committing first makes a checkbox the user has just clicked count as marked in the loop
        ' below.
        GridView1.PostEditor()

        Dim i As Integer
        Dim wl_verifica As Boolean = False
        Dim wl_algummarcado As Boolean = False

        ' This pass only validates. wl_algummarcado records that some row is marked, and the loop
        ' stops at the first marked row with status 2 or 5, because one such row blocks the whole
        ' batch.
        For i = 0 To tbRepositorio.Rows.Count - 1
            With tbRepositorio.Rows(i)
                If .Item("marcar") = True Then
                    wl_algummarcado = True
                    ' Example: marked rows with statuses 1, 3 and 5 set the flag at the third row,
                    ' so the message at the check below appears and nothing is sent.
                    If .Item("cod_status") = 2 Or .Item("cod_status") = 5 Then ' conciliado e recebido
                        wl_verifica = True
                        Exit For
                    End If
                End If
            End With

        Next

        If wl_algummarcado = False Then
            mensagem("Atenção!", "Não existem registros marcados para alteração.")
            Exit Sub
        End If

        If wl_verifica = True Then
            mensagem("Atenção!", "XML com status CONCILIADO e/ou RECEBIDO não podem ser selecionados.")
            Exit Sub
        End If

        ' Reset to 0 before the dialog, because a value still 0 after it closes is treated as a
        ' cancel. This keeps an earlier choice from being applied again.
        stRepositorioXML.opcoesstatus = 0
        frmCompraXML_StatusEscolher.ShowDialog()

        If stRepositorioXML.opcoesstatus = 0 Then Exit Sub

        ' True makes alterar_status send the codigo of every marked row rather than only the
        ' focused one.
        alterar_status(stRepositorioXML.opcoesstatus, True)

    End Sub


    Private Sub cmdExcluirXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirXML.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        ' Single-row actions start with linha_valida and then address the focused record through
        ' wn_linhadev(GridView1). Deletion is refused for status 2 (CONCILIADO) and 5 (RECEBIDO).
        With tbRepositorio.Rows(wn_linhadev(GridView1))
            ' verificar se nao esta conciliado nem recebido
            If .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Exclusão não permitida para XML com status CONCILIADO.")
                Exit Sub
            End If
            If .Item("cod_status") = 5 Then
                mensagem("Atenção!", "Exclusão não permitida para XML com status RECEBIDO.")
                Exit Sub
            End If
        End With


        Dim wn_codigo As Integer
        Dim wc_nota As String
        With tbRepositorio.Rows(wn_linhadev(GridView1))
            ' codigo identifies the record to the server, and numeronf is used only in the
            ' confirmation text.
            wn_codigo = .Item("codigo")
            wc_nota = .Item("numeronf")
        End With

        If confirma("Excluir", "Deseja excluir XML da Nota nº " & wc_nota & " ?") = False Then Exit Sub

        ' wl_retorno turns False only when the call throws. A failure the server reports comes
        ' back in ds with vf False.
        Dim wl_retorno As Boolean = True

        Dim ds As New DataTable
        If wc_tipoacesso = "D" Then ' direto
            Try
                exibir_aguardando()
                ds = frmNFE_ExcluirRepositorio(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else ' via servidor de aplicação
            Try
                exibir_aguardando()
                ' The client built with New is replaced by the object from criar_obj_web(0), and
                ' the call goes through that object.
                Dim wbObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbObj = criar_obj_web(0)
                ds = wbObj.frmNFE_ExcluirRepositorio(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' If vf is False, the server's mensagem is shown and the local row is kept.
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
        Else


            ' AcceptChanges right after Delete removes the row outright instead of leaving it
            ' pending. Later loops over tbRepositorio.Rows would otherwise meet a Deleted row,
            ' whose Item access throws.
            tbRepositorio.Rows(wn_linhadev(GridView1)).Delete()
            tbRepositorio.AcceptChanges()

        End If

    End Sub

    ''' <summary>
    ''' Clears the conciliation of the focused record, which is allowed only for status 2.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        With tbRepositorio.Rows(wn_linhadev(GridView1))
            ' verificar se esta conciliado
            If .Item("cod_status") <> 2 Then
                mensagem("Atenção!", "Limpeza apenas para XML com status CONCILIADO.")
                Exit Sub
            End If
        End With


        Dim wn_codigo As Integer
        Dim wc_nota As String
        With tbRepositorio.Rows(wn_linhadev(GridView1))
            wn_codigo = .Item("codigo")
            wc_nota = .Item("numeronf")
        End With

        If confirma("Limpar", "Deseja limpar conciliação do XML da Nota nº " & wc_nota & " ?") = False Then Exit Sub

        Dim wl_retorno As Boolean = True

        Dim ds As New DataTable
        If wc_tipoacesso = "D" Then ' direto
            Try
                exibir_aguardando()
                ds = frmNFE_LimparConciliacao(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else ' via servidor de aplicação
            Try
                exibir_aguardando()
                Dim wbObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbObj = criar_obj_web(0)
                ds = wbObj.frmNFE_LimparConciliacao(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
        Else
            ' After the server succeeds, the row goes back to status 1 and both conciliation
            ' fields become DBNull, so the grid shows the cleared state without a reload.
            With tbRepositorio.Rows(wn_linhadev(GridView1))
                .Item("cod_status") = 1
                .Item("cod_lojaconcilia") = DBNull.Value
                .Item("cod_chavefornecedorendereco") = DBNull.Value

            End With

        End If
    End Sub

    ''' <summary>
    ''' Manual change from RECEBIDO (5) to CONCILIADO (2), using two server calls: a verification,
    ''' then the update.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        ' marcar como conciliado (manual)

        If linha_valida(GridView1) = False Then Exit Sub

        With tbRepositorio.Rows(wn_linhadev(GridView1))
            ' verificar se esta recebido
            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Opção válida apenas para XML com status RECEBIDO.")
                Exit Sub
            End If
        End With


        Dim wn_codigo As Integer

        With tbRepositorio.Rows(wn_linhadev(GridView1))
            wn_codigo = .Item("codigo")
        End With

        Dim wl_retordo As Boolean = True
        Dim ds As New DataTable
        If wc_tipoacesso = "D" Then ' direto
            Try
                exibir_aguardando()
                ' The server checks the record first, and if vf is False the handler stops before
                ' the user is asked to confirm.
                ds = Compras_Conciliacao_XML_VerificarRecebido(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retordo = False
            Finally
                fechar_aguardando()
            End Try
        Else ' via servidor de aplicação
            Try
                exibir_aguardando()
                Dim wbObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbObj = criar_obj_web(0)
                ds = wbObj.Compras_Conciliacao_XML_VerificarRecebido(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_retordo = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_retordo = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Exit Sub
        End If


        If confirma("Status", "Confirma alteração do status do pedido para CONCILIADO ?") = False Then Exit Sub

        ' Builds a generic update request: tb names the operation, table and key, and tbc lists
        ' the columns. Here it holds one update on repositorio_nfe where codigo = wn_codigo,
        ' setting cod_status to 2 as Int.
        Dim tb As New DataTable("tabelas")
        Dim tbc As New DataTable("campos")
        tabelas_IUD_criar(tb, tbc)

        ' repositorio_nfe
        tabelas_IUD_inserirtabela(tb, "update", "repositorio_nfe", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tbc, "repositorio_nfe", "cod_status", "Int", 2, Today, "", 0F, False)


        ' ds is emptied before it is reused for the second reply.
        ds.Rows.Clear()
        ds.Columns.Clear()

        If wc_tipoacesso = "D" Then ' direto
            Try
                ds = atualizar_tabelas_padrao(wn_wregcliente, tb, tbc, "", "", 0)
            Catch ex As Exception
                wl_retordo = False
            Finally

            End Try
        Else ' via servidor de aplicação
            Try
                Dim wbObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbObj = criar_obj_web(0)
                ds = wbObj.atualizar_tabelas_padrao(wn_wregcliente, tb, tbc, "", "", 0)
            Catch ex As Exception
                wl_retordo = False
            Finally

            End Try
        End If

        If wl_retordo = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local status changes only after both the verification and the update have succeeded.
        tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_status") = 2


    End Sub


    ''' <summary>
    ''' Grouping works only on a record with status 1 (PENDENTE). Its codigo is passed to the modal
    ''' AgruparProdutos dialog through stRepositorioXML.codigo.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Agrupar repetidos

        If linha_valida(GridView1) = False Then Exit Sub

        If tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas XML com status PENDENTE podem ser utilizados para essa opção.")
            Exit Sub
        End If

        stRepositorioXML.codigo = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo")

        frmCompraXML_AgruparProdutos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Collects record codes into a one-column table and sends them to the server in one call with
    ''' wn_status. It returns False on a thrown call or vf False, leaving local rows unchanged, and
    ''' True after it has updated the same rows locally.
    ''' </summary>
    Public Function alterar_status(wn_status As Integer, wl_marcados As Boolean) As Boolean
        ' define os codigos para enviar para o servidor
        Dim tbencomendas As New DataTable("codigos")
        tbencomendas.Columns.Add("codigo", GetType(Integer))
        Dim i As Integer

        ' Example: codigo 10 marked, 11 unmarked, 12 marked gives a table holding 10 and 12. With
        ' wl_marcados False, only the focused row's codigo goes.
        If wl_marcados = True Then
            For i = 0 To tbRepositorio.Rows.Count - 1
                With tbRepositorio.Rows(i)
                    If .Item("marcar") = True Then
                        tbencomendas.Rows.Add()
                        tbencomendas.Rows(tbencomendas.Rows.Count - 1)("codigo") = .Item("codigo")
                    End If
                End With
            Next
        Else
            tbencomendas.Rows.Add()
            tbencomendas.Rows(0)("codigo") = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo")
        End If

        ' envia lote para o servidor
        Dim wl_retorno As Boolean = True

        Dim ds As New DataTable
        If wc_tipoacesso = "D" Then ' direto
            Try
                exibir_aguardando()
                ds = frmNFE_AlterarStatus(wn_wregcliente, wn_status, tbencomendas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else ' via servidor de aplicação
            Try
                exibir_aguardando()
                Dim wbObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbObj = criar_obj_web(0)
                ds = wbObj.frmNFE_AlterarStatus(wn_wregcliente, wn_status, tbencomendas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Return False
        End If

        ' Repeats the first loop's marcar test, so the rows updated locally are the ones whose
        ' codes were sent.
        If wl_marcados = True Then
            For i = 0 To tbRepositorio.Rows.Count - 1
                With tbRepositorio.Rows(i)
                    If .Item("marcar") = True Then
                        .Item("cod_status") = wn_status
                    End If
                End With
            Next
        Else
            tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_status") = wn_status
        End If


        Return True

    End Function

    Private Sub cmdSalvarLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout.ItemClick
        ' Saves the grid layout under the form's Name, the same key that cmdExcluirLayout passes
        ' to excluir_layout_grid.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout.ItemClick
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Dispose closes the form and releases its controls.
        Dispose()
    End Sub
End Class
