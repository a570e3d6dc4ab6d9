''' <summary>
''' Edits the discount-coupon parameters, which are the minimum and maximum coupon values and the
''' validity days kept in the first row of cb_parametros, and manages the coupon message texts in
''' cb_tipomensagem. On load, carregar_dataset fills dsTabelas and the form copies the parameter
''' values into its editors. Saving and the status toggle each describe an update as a pair of
''' tables/campos DataTables and send it. Every server call runs in-process when wc_tipoacesso is
''' "D" and through the SOAP client from criar_obj_web(0) otherwise. stCashBack is shared state: it
''' supplies the coupon type and passes the selected message code to frmCDESC_MensagemManutencao.
''' </summary>
Public Class frmCDESC_Parametros
    ''' <summary>
    ''' carregar_dataset replaces this DataSet, and the handlers look up its tables by name, so
    ''' those names must match the names used in the select requests.
    ''' </summary>
    Public dsTabelas As New DataSet
    Private Sub frmCDESC_Parametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails, the form is disposed and the parameter editors are left unfilled.
        If carregar_dataset() = False Then
            Me.Dispose()
        Else


            ' Only row 0 is read, so cb_parametros must return at least one row or Rows(0) throws.
            With Me.dsTabelas.Tables("cb_parametros").Rows(0)


                Me.calminimo.Value = .Item("cupommin")

                Me.calmaximo.Value = .Item("cupommax")

                Me.spvalidadedias.Value = .Item("cupomvalidade")

            End With

            Me.GridView2.ExpandAllGroups()
        End If

        ' A coupon type of 2 means percentage mode: the title shows % and the first tab page is
        ' shown. Any other value titles the form R$ and hides that page.
        If stCashBack.codtipocashcupom = 2 Then
            Me.Text = "Parâmetros do Cupom de Desconto em %"

            Me.XtraTabControl1.TabPages(0).PageVisible = True
        Else
            Me.Text = "Parâmetros do Cupom de Desconto em R$"

            Me.XtraTabControl1.TabPages(0).PageVisible = False
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        Dim TabelasSelect As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(TabelasSelect, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")

        ' The message list is filtered on cod_tipo equal to the current coupon type, so only
        ' messages for that type are loaded.
        inserir_pedido_select(TabelasSelect, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", stCashBack.codtipocashcupom, "", 0, "codigo", "", "")

        inserir_pedido_select(TabelasSelect, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")

        ' The tables are cleared first, so if the fetch throws, dsTabelas holds no stale tables.
        Me.dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                Me.dsTabelas = carrega_lista_tabelas(wn_wregcliente, TabelasSelect)
            Else
                Dim xy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created with New is replaced by the one criar_obj_web(0) returns.
                xy = criar_obj_web(0)
                Me.dsTabelas = xy.carrega_lista_tabelas(wn_wregcliente, TabelasSelect)

            End If

            fechar_aguardando()

            ' An empty DataSet counts as a failed load, even when no exception was raised.
            If Me.dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The bindings are set again because dsTabelas is now a different DataSet object.
            Me.CbtipomensagemBindingSource.DataSource = Me.dsTabelas.Tables("cb_tipomensagem")

            Me.StatusgeralBindingSource.DataSource = Me.dsTabelas.Tables("status_geral")

            Return True
        Catch eb As Exception
            ' The wait indicator is also closed here, because the close on the success path is
            ' skipped when an exception is thrown.
            fechar_aguardando()
            erro_comum(eb.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Values are rounded to whole numbers before they are checked. Math.Round rounds halves to
        ' even, so 0.4 or 0.5 becomes 0 and is rejected as invalid, while 100.4 becomes 100 and
        ' passes.
        Me.calminimo.Value = Math.Round(Me.calminimo.Value, 0)
        Me.calmaximo.Value = Math.Round(Me.calmaximo.Value, 0)


        If Me.calminimo.Value = 0 Then
            mensagem("Atenção!", "% Mínimo do Cupom inválido.")
            Exit Sub
        End If


        If Me.calminimo.Value > 100 Then
            mensagem("Atenção!", "% Mínimo do Cupom não pode ser maior que 100%.")
            Exit Sub
        End If

        If Me.calmaximo.Value = 0 Then
            mensagem("Atenção!", "% Máximo do Cupom inválido.")
            Exit Sub
        End If


        If Me.calmaximo.Value > 100 Then
            mensagem("Atenção!", "% Máximo do Cupom não pode ser maior que 100%.")
            Exit Sub
        End If

        ' Equal minimum and maximum values, such as 10 and 10, are accepted.
        If Me.calminimo.Value > Me.calmaximo.Value Then
            mensagem("Atenção!", "% Mínimo do Cupom não pode ser maior que o % Máximo.")
            Exit Sub
        End If


        If confirma("Salvar", "Pode salvar parametros ?") = False Then
            Exit Sub
        End If


        Dim TabelasIUD As New DataTable("tabelas")
        Dim CamposIUD As New DataTable("campos")

        ' The two DataTables are prepared by tabelas_IUD_criar before any table or field rows are
        ' added to them.
        tabelas_IUD_criar(TabelasIUD, CamposIUD)


        ' Unlike the status toggle, this update passes no key column or key value.
        tabelas_IUD_inserirtabela(TabelasIUD, "update", "cb_parametros", "", 0)

        ' The decimal values go in the Single slot as CSng, while the validity days at 128 go in
        ' the integer slot.
        tabelas_IUD_inserircampo(CamposIUD, "cb_parametros", "cupommin", "Decimal", 0, Today, "", CSng(Me.calminimo.Value), False)

        tabelas_IUD_inserircampo(CamposIUD, "cb_parametros", "cupommax", "Decimal", 0, Today, "", CSng(Me.calmaximo.Value), False)

        tabelas_IUD_inserircampo(CamposIUD, "cb_parametros", "cupomvalidade", "Int", CInt(Me.spvalidadedias.Value), Today, "", 0, False)

        ' bconecta becomes False only when the call throws. A failure the server reports comes
        ' back instead through the vf column of dsRetorno.
        Dim bconecta As Boolean = True
        Dim dsRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                ' The inner Try swallows the exception so it can set the flag, and the outer
                ' Finally closes the wait indicator on both paths.
                Try
                    exibir_aguardando()
                    dsRetorno = atualizar_tabelas_padrao(wn_wregcliente, TabelasIUD, CamposIUD, "", "", 0)
                Catch eb As Exception
                    bconecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Try
                Try
                    exibir_aguardando()

                    Dim xy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    xy = criar_obj_web(0)

                    dsRetorno = xy.atualizar_tabelas_padrao(wn_wregcliente, TabelasIUD, CamposIUD, "", "", 0)


                Catch eb As Exception
                    bconecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try
        End If


        If bconecta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' When the first returned row has vf False, its mensagem is shown and the form stays open
        ' so the user can retry.
        If dsRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dsRetorno.Rows(0).Item("mensagem"))


            Exit Sub
        End If

        ' The form closes only after the server confirms the save.
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub navNovoTexto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovoTexto.LinkClicked
        ' A codigo of 0 tells the maintenance form to create a new message. confirma is cleared
        ' before the dialog opens and is not read again here.
        stCashBack.codigo = 0
        stCashBack.confirma = False

        frmCDESC_MensagemManutencao.ShowDialog()

    End Sub

    Private Sub navAlterarTexto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarTexto.LinkClicked
        If linha_valida(Me.GridView2) = False Then
            Exit Sub
        End If

        ' The row index from wn_linhadev(GridView2) locates the DataTable row behind the grid
        ' selection, and its codigo is handed to the maintenance form.
        stCashBack.codigo = Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("codigo")
        stCashBack.confirma = False

        frmCDESC_MensagemManutencao.ShowDialog()
    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        If linha_valida(Me.GridView2) = False Then
            Exit Sub
        End If


        ' Rows flagged msginicial are protected: they cannot be deleted here and cannot have their
        ' status changed in NavBarItem1.
        If Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("msginicial") = True Then
            mensagem("Atenção!", "Mensagem Inicial não pode ser excluída.")
            Exit Sub
        End If

        ' The row is deleted through excluir_registro, which receives the table, the row index,
        ' the key column codigo and the descricao column.
        excluir_registro(Me.dsTabelas.Tables("cb_tipomensagem"), wn_linhadev(Me.GridView2), "cb_tipomensagem", "codigo", "descricao", Me.GridView2, False)
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If linha_valida(Me.GridView2) = False Then
            Exit Sub
        End If


        If Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("msginicial") = True Then
            mensagem("Atenção!", "Mensagem Inicial não pode ter o Status alterado.")
            Exit Sub
        End If

        If confirma("Status", "Pode alterar STATUS ?") = False Then
            Exit Sub
        End If

        Dim codigo As Integer = Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("codigo")

        Dim ativo As Boolean = Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("ativo")

        ' The flag is inverted before it is sent, so a row with ativo True is stored as False.
        ativo = Not ativo

        Dim TabelasIUD As New DataTable("tabelas")
        Dim CamposIUD As New DataTable("campos")

        tabelas_IUD_criar(TabelasIUD, CamposIUD)

        ' This update is keyed on codigo, so it targets only the selected message.
        tabelas_IUD_inserirtabela(TabelasIUD, "update", "cb_tipomensagem", "codigo", codigo)

        tabelas_IUD_inserircampo(CamposIUD, "cb_tipomensagem", "ativo", "Bit", 0, Today, "", 0, ativo)

        Dim bconecta As Boolean = True
        Dim dsRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    dsRetorno = atualizar_tabelas_padrao(wn_wregcliente, TabelasIUD, CamposIUD, "", "", 0)
                Catch eb As Exception
                    bconecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Try
                Try
                    exibir_aguardando()

                    Dim xy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    xy = criar_obj_web(0)

                    dsRetorno = xy.atualizar_tabelas_padrao(wn_wregcliente, TabelasIUD, CamposIUD, "", "", 0)


                Catch eb As Exception
                    bconecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try
        End If


        If bconecta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dsRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dsRetorno.Rows(0).Item("mensagem"))


            Exit Sub
        End If

        ' The local row is changed only after the server has accepted the update. AcceptChanges
        ' then marks the row unchanged, so the edit is not left pending in the DataSet.
        Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).Item("ativo") = ativo

        Me.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(Me.GridView2)).AcceptChanges()

    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        Me.Dispose()
    End Sub

End Class
