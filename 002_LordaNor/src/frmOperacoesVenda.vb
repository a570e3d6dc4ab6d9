' Queries sales operations for a date range and store from the server, shows them in GridView1,
' and offers actions on the selected row: details, change salesperson, change date, cancel the
' sale, cashback detail and printing. Each server call goes to WebServiceLocal when wc_tipoacesso
' is "D", otherwise to a SOAP client from criar_obj_web(0), between exibir_aguardando and
' fechar_aguardando. Load must fill the lookup tables through carregar_dataset before a query can
' run. SimpleButton5 then fills tbVenda, and each row action reads it at wn_linhadev(GridView1).
' Dialogs receive their input through shared structures such as stFuncionario, stCashBack and
' stEscolherForma.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraNavBar

Public Class frmOperacoesVenda

    ''' <summary>
    ''' Holds the lookup tables returned by carregar_dataset, looked up later by the table names
    ''' that were requested.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Result of the last query and the source of the grid; every row action reads or edits it at
    ''' the grid's selected row.
    ''' </summary>
    Public tbVenda As New DataTable

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The constant is ORed into the window class style, which the name says removes the
            ' close button; navSair is the route that disposes the form.
            Const CP_NOCLOSE_BUTTON As Integer = 512

            Dim myCp As CreateParams = MyBase.CreateParams

            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return myCp

        End Get
    End Property

    Private Sub frmOperacoesVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)

        ' The salesperson change is offered only to the listed registration codes. The second list
        ' below omits 2052490, so that client can change the salesperson but cannot change dates
        ' or cancel.
        Select Case wn_registrocliente

            Case 1234567, 2052490, 2058340, 5000890, 5001609

                navAlteraVendedor.Visible = True

            Case Else

                navAlteraVendedor.Visible = False

        End Select


        Select Case wn_registrocliente

            Case 1234567, 2058340, 5000890, 5001609

                navAlteraData.Visible = True
                navCancelaVenda.Visible = True

            Case Else

                navAlteraData.Visible = False
                navCancelaVenda.Visible = False

        End Select

        ' Defaults to a one-day range for today; option 2 means no payment-group filter, so
        ' LookUpEdit1 starts disabled, matching RadioGroup1_SelectedIndexChanged.
        dtInicio.EditValue = Today
        dtFinal.EditValue = Today

        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False
        tbVenda.Rows.Clear()

        ' If the lookup tables cannot be loaded, the form disposes itself and stops before the
        ' store lookup is touched.
        If Not carregar_dataset() Then

            Me.Dispose()

            Exit Sub

        End If

        ' A user bound to a store (non-zero cod_loja) is locked to it, overriding the first store
        ' set in carregar_dataset; code 0 leaves the store choice open.
        If stUsuario.cod_loja <> 0 Then

            LookUpEdit2.Enabled = False
            LookUpEdit2.EditValue = stUsuario.cod_loja

        Else

            LookUpEdit2.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Queues requests for seven tables (columns, order, and for loja the ativoretaguarda argument
    ''' with 1), fetches them in one call and binds each one to its BindingSource. It returns False
    ''' after showing an error when no tables come back or anything throws.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim _tabelas As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(_tabelas, "func_cadastro", "func_cadastro", "codigo,nome", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(_tabelas, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(_tabelas, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")
        inserir_pedido_select(_tabelas, "status_geral", "status_geral", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(_tabelas, "venda_tipo", "venda_tipo", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(_tabelas, "vendedor", "vendedor", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(_tabelas, "usuario", "usuario", "codigo,descricao", "", 0, "", 0, "codigo", "", "")

        dsTabelas.Tables.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, _tabelas)

            Else

                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ' The client created above is replaced by the one from criar_obj_web(0).
                servico = criar_obj_web(0)

                dsTabelas = servico.carrega_lista_tabelas(wn_wregcliente, _tabelas)

            End If

            fechar_aguardando()

            ' A DataSet with no tables is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False

            End If

            LojaresumoBindingSource.DataSource = dsTabelas.Tables("loja")
            VendapagtogrupoBindingSource.DataSource = dsTabelas.Tables("venda_pagtogrupo")
            FunccadastroBindingSource.DataSource = dsTabelas.Tables("func_cadastro")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")

            ' Selects the first store and payment group. If either table is empty, Rows(0) throws,
            ' the Catch returns False, and Load closes the form.
            LookUpEdit2.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")
            LookUpEdit1.EditValue = dsTabelas.Tables("venda_pagtogrupo").Rows(0)("codigo")

            Return True

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Only option 1 filters by payment group, so only then is the group lookup usable.
        If RadioGroup1.EditValue = 1 Then

            LookUpEdit1.Enabled = True

        Else

            LookUpEdit1.Enabled = False

        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim _inicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim _final As Date = data_sem_hora(dtFinal.DateTime)
        Dim _grupo As Integer = 0

        ' Both dates are stripped of time, so this counts whole days. Day 1 to day 31 gives 30 and
        ' is allowed, while day 1 to day 32 gives 31 and is rejected. An end date before the start
        ' gives a negative count and passes.
        Dim _compara As Integer = DateDiff(DateInterval.Day, _inicio, _final)

        If _compara > 30 Then

            mensagem("Atenção!", "Período máximo para consulta é de 30 dias.")
            Exit Sub

        End If

        ' _grupo stays 0 unless the payment-group option is chosen.
        If RadioGroup1.EditValue = 1 Then

            _grupo = LookUpEdit1.EditValue

        End If

        ' The store is stored in stEscolherForma.codigoloja, which navCancelaVenda later sends, so
        ' a cancellation uses the store of the last query rather than the current lookup value.
        stEscolherForma.codigoloja = LookUpEdit2.EditValue

        tbVenda.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbVenda = WebServiceLocal.dsCaixa_operacoes_venda(wn_wregcliente, _inicio, _final, stEscolherForma.codigoloja, _grupo)

            Else

                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servico = criar_obj_web(0)

                tbVenda = servico.dsCaixa_operacoes_venda(wn_wregcliente, _inicio, _final, stEscolherForma.codigoloja, _grupo)
            End If

            fechar_aguardando()

            ' An empty result is reported as an error and the new table is not bound.
            If tb_Vazia(tbVenda) Then

                erro_comum("Não foi possível processar consulta.")
                Exit Sub

            End If

            OperacoesvendaBindingSource.DataSource = tbVenda

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(ex.Message)

        End Try

    End Sub

    Private Sub navDetalhes_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wc_nomeform lets the detail dialog know which form opened it.
        wc_nomeform = Me.Name

        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navAlteraVendedor_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlteraVendedor.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Resets the shared selection so that closing frmVendedores without choosing leaves
        ' confirmavendedor False and the change is abandoned.
        stFuncionario.so_selecionar = True
        stFuncionario.codvendedor = 0
        stFuncionario.nomevendedor = ""
        stFuncionario.confirmavendedor = False

        frmVendedores.ShowDialog()

        If Not stFuncionario.confirmavendedor Then
            Exit Sub
        End If

        ' Choosing the salesperson already on the sale is rejected before any server call.
        If stFuncionario.codvendedor = tbVenda.Rows(wn_linhadev(GridView1))("cod_vendedor") Then
            mensagem("Atenção!", "Foi selecionado o mesmo vendedor.")
            Exit Sub
        End If

        If Not confirma("Atenção!", "Pode trocar o vendedor para " & stFuncionario.nomevendedor & " ?") Then
            Exit Sub
        End If

        Dim _codvenda As Integer = tbVenda.Rows(wn_linhadev(GridView1))("codigo")

        ' ATUALIZAR NO SERVIDOR !!! TABELAS IUD

        Dim _tabelas As New DataTable("tabelas")
        Dim _campos As New DataTable("campos")

        ' Builds an update request: one table row for venda_cabec keyed by codigo = _codvenda, and
        ' one field row setting cod_vendedor to the chosen code.
        tabelas_IUD_criar(_tabelas, _campos)

        tabelas_IUD_inserirtabela(_tabelas, "update", "venda_cabec", "codigo", _codvenda)

        tabelas_IUD_inserircampo(_campos, "venda_cabec", "cod_vendedor", "Int", stFuncionario.codvendedor, Today, "", 0.0F, False)

        Dim tbRetorno As New DataTable
        ' _ok turns any exception from the call into a generic connection message; the exception
        ' text is not shown.
        Dim _ok As Boolean = True

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, _tabelas, _campos, "", "", 0)

            Catch ex As Exception

                _ok = False

            Finally

                fechar_aguardando()

            End Try


        Else

            Try

                exibir_aguardando()

                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servico = criar_obj_web(0)

                tbRetorno = servico.atualizar_tabelas_padrao(wn_wregcliente, _tabelas, _campos, "", "", 0)

            Catch ex As Exception

                _ok = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If _ok = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The server answers with a first row whose vf flag reports success and whose mensagem
        ' carries the reason on failure.
        If tbRetorno.Rows(0).Item("vf") = False Then

            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub

        End If

        ' After the server confirms, the grid row is updated locally with code and name.
        ' AcceptChanges keeps the row from being left in a modified state.
        Dim _linha As DataRow = tbVenda.Rows(wn_linhadev(GridView1))

        _linha.Item("cod_vendedor") = stFuncionario.codvendedor
        _linha.Item("vendedor_descricao") = stFuncionario.nomevendedor

        _linha.AcceptChanges()

        _linha = Nothing

    End Sub


    Private Sub navAlteraData_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlteraData.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Only checks that a row is selected; no sale data is passed to frmEscolherCaixa here.
        frmEscolherCaixa.ShowDialog()
    End Sub


    Private Sub navCancelaVenda_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCancelaVenda.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub

        End If

        If Not confirma("Atenção!", "Confirma cancelamento da Venda ?") Then
            Exit Sub

        End If

        Dim _codvenda As Integer = tbVenda.Rows(wn_linhadev(GridView1))("codigo")

        Dim _ok As Boolean = True

        Dim _retorno As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                ' Sends the store from the last query with the sale code of the selected row.
                _retorno = WebServiceLocal.dsCaixa_CancelarVenda(wn_wregcliente, stEscolherForma.codigoloja, _codvenda)

            Catch ex As Exception

                _ok = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servico = criar_obj_web(0)

                _retorno = servico.dsCaixa_CancelarVenda(wn_wregcliente, stEscolherForma.codigoloja, _codvenda)

            Catch ex As Exception

                _ok = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If _ok = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        If _retorno.Rows(0).Item("vf") = False Then

            erro_comum(_retorno.Rows(0).Item("mensagem"))
            Exit Sub

        End If

        Dim _linha As DataRow = tbVenda.Rows(wn_linhadev(GridView1))

        ' Delete followed by AcceptChanges removes the row from tbVenda entirely, so the grid
        ' drops it without a new query.
        _linha.Delete()
        _linha.AcceptChanges()

        _linha = Nothing


    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked

        If Not linha_valida(GridView1) Then

            Exit Sub

        End If

        Dim _linha As DataRow = tbVenda.Rows(wn_linhadev(GridView1))

        ' The cashback dialog opens only when pagocashback is non-zero and the sale has a client;
        ' otherwise it shows a message.
        If _linha.Item("pagocashback") = 0 Then

            mensagem("Atenção!", "Não houve utilização de Cashback/Cupom de Desconto para esta venda.")
            Exit Sub

        End If

        If IsDBNull(_linha.Item("codcliente")) Then

            mensagem("Atenção!", "Esta venda não está relacionada com cliente.")
            Exit Sub

        End If

        ' Passes the client and sale date to frmOperacoesVendaCashback through stCashBack.
        stCashBack.codigoclinte = _linha.Item("codcliente")
        stCashBack.dtefetiva = _linha.Item("dtvenda")

        _linha = Nothing

        frmOperacoesVendaCashback.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title combines the short-date range and the store's displayed text.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Operações de Venda - De: " & Format(dtInicio.DateTime, "d") & " até " & Format(dtFinal.DateTime, "d") & " - Loja: " & LookUpEdit2.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid layout under the form name, the same key carregar_layout_grid reads on
        ' Load; excluir_layout_grid below removes it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
