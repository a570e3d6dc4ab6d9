' Lists fulfillment transfers in a grid and runs actions on the selected one: create, edit,
' confirm, delete, change destination account and print. The grid is fed from tbtransferencia
' through TransferenciafullBindingSource, and three loaders can fill it: the filter panel, a
' single code, or a model picked in a dialog. Every server call goes to WebServiceLocal when
' wc_tipoacesso is "D" and otherwise to a SOAP client built by criar_obj_web(0). Most row actions
' allow only cod_status 1, and they read the row at the index wn_linhadev gives for GridView1.
' After the server answers with vf True, they patch that local row and call AcceptChanges instead
' of reloading. Values pass to the modal dialogs through the shared stMarketPlace, stModelo,
' stTransferencia and wc_nomeform, which must be set before ShowDialog.
Partial Public Class frmMP_TransferenciasFull
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a SELECT description from six DataTables and sends it to the server. A WHERE
    ''' condition is added only for each filter option whose EditValue is 1, so with all options off
    ''' every transfer is requested, ordered by codigo. It returns True when rows come back, and
    ''' False on an empty result or an exception.
    ''' </summary>
    Function filtrar_transferencias() As Boolean
        ' This clears the table the binding source still points to. The server result then
        ' replaces the variable, so if the load fails the grid is left showing an empty table, not
        ' the old rows.
        tbtransferencia.Rows.Clear()

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' The six tables are prepared here before the inserir helpers add entries to them, and
        ' they are passed together to the server call below.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "transferenciafull", "transferenciafull", 0)

        tabelas_SELECT_inserircampos(tbcampos, "transferenciafull", "*")
        ' Adds an integer column fixed at 0 to every row, so results from this query and from
        ' filtrar_transferencias_codigo have the same columns.
        tabelas_SELECT_inserircampos(tbcampos, "transferenciafull", "cast(0 as int) as qtd_transferida")

        If optDestino.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(tbwhere, "transferenciafull", "cod_contafull", "Int", CInt(cmbConta.EditValue), Today, "", 0, False, "=")
        End If

        ' The two conditions on dtemissao make an inclusive range. For example, choosing the 1st
        ' and the 31st keeps transfers issued on both of those days.
        If optEmissao.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(tbwhere, "transferenciafull", "dtemissao", "Date", 0, dtEmissao1.DateTime, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(tbwhere, "transferenciafull", "dtemissao", "Date", 0, dtEmissao2.DateTime, "", 0, False, "<=")
        End If

        If optStatus.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(tbwhere, "transferenciafull", "cod_status", "Int", CInt(cmbStatus.EditValue), Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirorder(tborder, "transferenciafull", "codigo")

        Try
            exibir_aguardando()
            ' "D" selects the in-process WebServiceLocal. Any other value uses a SOAP client,
            ' where the instance made by New is replaced at once by the one from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                tbtransferencia = wbAcesso.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()
            ' An empty result is treated like a server failure, so a filter that matches nothing
            ' shows the error message and returns False.
            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                filtrar_transferencias = False
                Exit Function
            End If

            TransferenciafullBindingSource.DataSource = tbtransferencia
            filtrar_transferencias = True
        Catch ERRO As Exception
            fechar_aguardando()
            erro_comum(ERRO.Message)
            filtrar_transferencias = False
        End Try
    End Function

    ''' <summary>
    ''' Loads one transfer by its codigo, asking for the same "*" plus the zero qtd_transferida
    ''' column as the filter query so the grid columns match. The key column "codigo" and the value
    ''' wn_codigo are passed to the server method with an empty string between them.
    ''' </summary>
    Function filtrar_transferencias_codigo(ByVal wn_codigo As Integer) As Boolean
        tbtransferencia.Rows.Clear()

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "transferenciafull", "*,cast(0 as int) as qtd_transferida", "codigo", "", "codigo", wn_codigo)
            Else
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                tbtransferencia = wbAcesso.carrega_cadastro_padrao_int_2order(wn_wregcliente, "transferenciafull", "*,cast(0 as int) as qtd_transferida", "codigo", "", "codigo", wn_codigo)
            End If
            fechar_aguardando()
            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                filtrar_transferencias_codigo = False
                Exit Function
            End If

            TransferenciafullBindingSource.DataSource = tbtransferencia
            filtrar_transferencias_codigo = True
        Catch ERRO As Exception
            fechar_aguardando()
            erro_comum(ERRO.Message)
            filtrar_transferencias_codigo = False
        End Try
    End Function

    ''' <summary>
    ''' Loads the transfers the server method links to model wn_codigo. It uses the same wait
    ''' indicator, empty-result check and error handling as the other two loaders.
    ''' </summary>
    Function filtrar_transferencias_modelo(ByVal wn_codigo As Integer) As Boolean
        tbtransferencia.Rows.Clear()

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbtransferencia = WebServiceLocal.dsTransferenciafull_transferencia_modelo(wn_wregcliente, wn_codigo)
            Else
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                tbtransferencia = wbAcesso.dsTransferenciafull_transferencia_modelo(wn_wregcliente, wn_codigo)
            End If
            fechar_aguardando()
            If tb_Vazia(tbtransferencia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                filtrar_transferencias_modelo = False
                Exit Function
            End If

            TransferenciafullBindingSource.DataSource = tbtransferencia
            filtrar_transferencias_modelo = True
        Catch ERRO As Exception
            fechar_aguardando()
            erro_comum(ERRO.Message)
            filtrar_transferencias_modelo = False
        End Try
    End Function

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        ' Character 13 is the Enter key, so pressing Enter in the spin editor runs the same lookup
        ' by code as SimpleButton2.
        If e.KeyChar = Convert.ToChar(13) Then
            filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_transferencias()
    End Sub

    ''' <summary>
    ''' confirma is reset before the dialog opens, so closing frmModelos without choosing a model
    ''' cannot reuse an earlier selection. The other three fields set how the dialog behaves before
    ''' it is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma = True Then
            filtrar_transferencias_modelo(stModelo.cod_modelo)
        End If
    End Sub

    Private Sub optDestino_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDestino.SelectedIndexChanged
        ' The account combo is enabled only while the destination option is 1, matching the
        ' condition filtrar_transferencias uses to add its filter.
        cmbConta.Enabled = IIf(optDestino.EditValue = 1, True, False)
    End Sub

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        ' Both date editors are enabled together because the issue filter always uses them as a
        ' pair of bounds.
        If optEmissao.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False
        End If
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        cmbStatus.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub


    ''' <summary>
    ''' Creates a transfer header after the user picks a fulfillment account. It is inserted with
    ''' today's date, the current user, status 1 and qtde_total 0. The new record is then reloaded
    ''' by the code the server returns.
    ''' </summary>
    Private Sub cmdNovaTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovaTransferencia.ItemClick
        ' Both shared fields are cleared before the dialog, so only a fresh confirmation from
        ' frmMP_ContaFullSelecionar lets the insert go ahead.
        stMarketPlace.codcontafull = 0
        stMarketPlace.confirmacontafull = False
        frmMP_ContaFullSelecionar.ShowDialog()
        If stMarketPlace.confirmacontafull = False Then
            Exit Sub
        End If

        Dim tbInsert As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbInsert, tbcampos)

        tabelas_IUD_inserirtabela(tbInsert, "insert", "transferenciafull", "", 0)
        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "dtemissao", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, True)
        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "cod_contafull", "Int", stMarketPlace.codcontafull, Today, "", 0, True)
        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "cod_status", "Int", 1, Today, "", 0, True)
        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "qtde_total", "Int", 0, Today, "", 0, True)

        Dim wcok As Boolean = True
        Dim wdt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The table name and "codigo" are passed with the insert, and the first row
                ' returned is later read for vf, mensagem and codigo.
                wdt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbInsert, tbcampos, "transferenciafull", "codigo", 0)
            Catch ex As Exception
                wcok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                wdt = wbAcesso.atualizar_tabelas_padrao(wn_wregcliente, tbInsert, tbcampos, "transferenciafull", "codigo", 0)
            Catch ex As Exception
                wcok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Exceptions from either access path are folded into wcok, so the user sees one generic
        ' message whatever the cause.
        If wcok = False Then
            erro_comum("Não foi possível acessar o Servidor.")
            Exit Sub
        End If

        ' The server reports a rejected operation as vf False, and its mensagem text is shown as
        ' is.
        If wdt.Rows(0).Item("vf") = False Then
            erro_comum(wdt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The grid is replaced with just the newly created transfer, loaded by the codigo the
        ' server returned.
        filtrar_transferencias_codigo(wdt.Rows(0).Item("codigo"))

    End Sub

    ''' <summary>
    ''' Opens the items dialog in "ALTERAR" mode for a pending transfer, passing its code through
    ''' stTransferencia.codigo. The grid is not reloaded when the dialog closes.
    ''' </summary>
    Private Sub cmdEditarTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas transferências com status PENDENTE podem ser alteradas.")
            Exit Sub
        End If
        stTransferencia.codigo = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
        wc_nomeform = "ALTERAR"
        frmMP_TransferenciaFullItens.ShowDialog()
    End Sub

    ''' <summary>
    ''' Confirms a transfer, which is allowed only when status is 1 and qtde_total is above zero.
    ''' For example, a pending row with qtde_total 0 is stopped by the second check, before the user
    ''' is asked to confirm. Both codigo and cod_contafull are sent to the server.
    ''' </summary>
    Private Sub cmdAutorizarTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAutorizarTransferencia.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas transferências com status PENDENTE podem ser efetivadas.")
            Exit Sub
        End If
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("qtde_total") <= 0 Then
            mensagem("Atenção!", "Quantidade inválida para transferência.")
            Exit Sub
        End If
        Dim wn_codigo As Integer = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wn_cod_contafull As Integer = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_contafull")
        If confirma("Efetivar", "Pode efetivar a Transferência nº " & wn_codigo & " ?") = False Then
            Exit Sub
        End If

        Dim wcok As Boolean = True
        Dim wdt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wdt = WebServiceLocal.frmMP_efetivar_entrada_transferencia(wn_wregcliente, wn_codigo, wn_cod_contafull)
            Catch ex As Exception
                wcok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                wdt = wbAcesso.frmMP_efetivar_entrada_transferencia(wn_wregcliente, wn_codigo, wn_cod_contafull)
            Catch ex As Exception
                wcok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wcok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If wdt.Rows(0).Item("vf") = False Then
            erro_comum(wdt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local row is set to status 2 to match the server without a reload. AcceptChanges
        ' then commits it, so the table holds no pending edit.
        tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") = 2
        tbtransferencia.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Deletes a pending transfer after confirmation. Unlike creation and confirmation, these calls
    ''' do not open the wait indicator.
    ''' </summary>
    Private Sub cmdExcluirTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas transferências com status PENDENTE podem ser excluídas.")
            Exit Sub
        End If
        Dim wn_codigo As Integer = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
        If confirma("Excluir", "Deseja excluir a transferência nº " & wn_codigo & " ?") = False Then
            Exit Sub
        End If

        Dim wcok As Boolean = True
        Dim wdt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                wdt = WebServiceLocal.frmMP_Excluir_TransferenciaFull(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wcok = False
            Finally
            End Try
        Else
            Try
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                wdt = wbAcesso.frmMP_Excluir_TransferenciaFull(wn_wregcliente, wn_codigo)
            Catch ex As Exception
                wcok = False
            Finally
            End Try
        End If

        If wcok = False Then
            erro_comum("Não foi possível acessar o Servidor.")
            Exit Sub
        End If

        If wdt.Rows(0).Item("vf") = False Then
            erro_comum(wdt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' After Delete, AcceptChanges removes the row from tbtransferencia completely, and with it
        ' from the grid.
        tbtransferencia.Rows(wn_linhadev(GridView1)).Delete()
        tbtransferencia.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Moves a pending transfer to another fulfillment account chosen in the same selection dialog
    ''' used for creation. It resets the same two shared fields first.
    ''' </summary>
    Private Sub cmdDestino_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDestino.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas transferências com status PENDENTE podem ser alteradas.")
            Exit Sub
        End If

        stMarketPlace.codcontafull = 0
        stMarketPlace.confirmacontafull = False
        frmMP_ContaFullSelecionar.ShowDialog()
        If stMarketPlace.confirmacontafull = False Then
            Exit Sub
        End If

        Dim n_codigo As Integer = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")

        Dim tbValida As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        tabelas_IUD_criar(tbValida, tbcampos)

        ' The update is keyed on codigo = n_codigo, and cod_contafull is the only field changed.
        tabelas_IUD_inserirtabela(tbValida, "update", "transferenciafull", "codigo", n_codigo)

        tabelas_IUD_inserircampo(tbcampos, "transferenciafull", "cod_contafull", "Int", stMarketPlace.codcontafull, Today, "", 0, False)


        Dim wcok As Boolean = True
        Dim wdt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                ' Unlike the insert, no table or key name is passed here, because nothing is read
                ' back except vf and mensagem.
                wdt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbValida, tbcampos, "", "", 0)
            Catch ex As Exception
                wcok = False
            Finally
            End Try
        Else
            Try
                Dim wbAcesso As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbAcesso = criar_obj_web(0)
                wdt = wbAcesso.atualizar_tabelas_padrao(wn_wregcliente, tbValida, tbcampos, "", "", 0)
            Catch ex As Exception
                wcok = False
            Finally
            End Try
        End If

        If wcok = False Then
            erro_comum("Não foi possível acessar o Servidor.")
            Exit Sub
        End If

        If wdt.Rows(0).Item("vf") = False Then
            erro_comum(wdt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The chosen account is written into the local row and committed, so the grid shows the
        ' new destination without a reload.
        tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_contafull") = stMarketPlace.codcontafull
        tbtransferencia.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Opens the same items dialog in "IMPRIMIR" mode. There is no status check, so transfers in
    ''' any status can be printed.
    ''' </summary>
    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stTransferencia.codigo = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
        wc_nomeform = "IMPRIMIR"
        frmMP_TransferenciaFullItens.ShowDialog()

    End Sub

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' Prints the grid as currently shown, under the title given here.
        botao_imprimir(GridControl1, GridView1, "Transferências Fulfillment", True)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The saved layout is keyed by the form's Name, so renaming the form would make earlier
        ' layouts unreachable by this call and by excluir_layout_grid.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' The form is disposed rather than just hidden, so reopening it needs a new instance.
        Me.Dispose()
    End Sub
End Class
