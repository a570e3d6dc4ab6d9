' Edits the commission settings of one store, shown as stMenuComissoes. On load the form sets
' default values in its controls, then fetches the store's loja_configcomissao rows and the
' store's active sellers from the server. If a saved row comes back, its values overwrite the
' defaults and the form is marked as having a saved configuration. Confirm then sends an update or
' an insert built from the controls, and the other button sends the same values to a server method
' for all stores. Each server call goes through WebServiceLocal when wc_tipoacesso is "D" and
' through a SOAP client otherwise.
Imports LordaNor.webLordaNorRetaguarda


Public Class frmComissoesBasico

    ''' <summary>
    ''' Holds the store's loja_configcomissao rows. padroes_gravados reads only its first row.
    ''' </summary>
    Dim tbBasico As New DataTable
    ''' <summary>
    ''' Holds the active sellers of the store, sorted by descricao, and is bound to
    ''' VendedorBindingSource.
    ''' </summary>
    Dim tbVendedor As New DataTable
    ''' <summary>
    ''' Chooses update when True and insert when False in cmdConfirma_Click. Load sets it only after
    ''' a saved row has been copied into the controls.
    ''' </summary>
    Dim wl_configuracaoexiste As Boolean
    Private Sub frmComissoesBasico_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stMenuComissoes.nomeloja
        ' Defaults are set first, so the controls hold valid values even when no saved row exists.
        padroes_basico()
        wl_configuracaoexiste = False

        If carregar_dataset() = False Then
            ' A failed load closes the form at once; carregar_dataset has already shown the error.
            Me.Dispose()
            Exit Sub
        End If

        If tbBasico.Rows.Count <> 0 Then
            padroes_gravados()
            wl_configuracaoexiste = True
        End If
    End Sub

    Function carregar_dataset() As Boolean
        ' Clearing the rows lets repeated calls start empty, though both tables are replaced by
        ' the server results below.
        tbBasico.Rows.Clear()
        tbVendedor.Rows.Clear()

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        ' The tbTabelas, tbCampos, tbWhere and tbOrder tables describe the query: all columns of
        ' vendedor where ativo is True and cod_loja is the current store, ordered by descricao.
        tabelas_SELECT_inserirtabela(tbTabelas, "vendedor", "vendedor", 0)

        tabelas_SELECT_inserircampos(tbCampos, "vendedor", "*")

        tabelas_SELECT_inserirwhere(tbWhere, "vendedor", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tbWhere, "vendedor", "cod_loja", "Int", stMenuComissoes.codloja, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tbOrder, "vendedor", "descricao")

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbBasico = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja_configcomissao", "codigo", "cod_loja", stMenuComissoes.codloja)

                tbVendedor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim wsPadrao As New ServiceNVRetaguardaSoapClient
                wsPadrao = criar_obj_web(0)

                tbBasico = wsPadrao.carrega_cadastro_padrao_int(wn_wregcliente, "loja_configcomissao", "codigo", "cod_loja", stMenuComissoes.codloja)

                tbVendedor = wsPadrao.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            fechar_aguardando()

            ' Success requires both tables to pass tb_Vazia. Only then is the seller list bound to
            ' the form.
            If tb_Vazia(tbBasico) Or tb_Vazia(tbVendedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Me.VendedorBindingSource.DataSource = tbVendedor
                Return True
            End If

        Catch ex As Exception
            ' The wait indicator is also closed here, so an exception does not leave it on screen.
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Function padroes_basico() As Boolean
        calPiso.Value = 0
        calComissao.Value = 0
        optTipo.EditValue = 1
        optBase.EditValue = 2
        optPA.EditValue = 1
        optTM.EditValue = 1
        optPecas.EditValue = 1
        optAtendimentos.EditValue = 1

        Return True
    End Function

    Function padroes_gravados() As Boolean
        ' Expects every listed column in the first row; the values are assigned to the controls as
        ' they come from the server.
        With tbBasico.Rows(0)
            calPiso.Value = .Item("pisosalarial")
            calComissao.Value = .Item("comissaopadrao")
            optTipo.EditValue = .Item("calc_tipo")
            optBase.EditValue = .Item("calc_base")
            optPA.EditValue = .Item("calc_pa")
            optTM.EditValue = .Item("calc_tm")
            optPecas.EditValue = .Item("calc_pecas")
            optAtendimentos.EditValue = .Item("calc_atende")
        End With

        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbCampos)

        ' An update is keyed by cod_loja equal to the current store. An insert has no key, so
        ' cod_loja must be sent as an ordinary column instead.
        If wl_configuracaoexiste Then
            tabelas_IUD_inserirtabela(tbTabelas, "update", "loja_configcomissao", "cod_loja", stMenuComissoes.codloja)
        Else
            tabelas_IUD_inserirtabela(tbTabelas, "insert", "loja_configcomissao", "", 0)
            tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "cod_loja", "Int", stMenuComissoes.codloja, Today, "", 0, False)
        End If

        ' Decimal fields carry their value in the eighth argument as a Single and leave the
        ' integer slot at 0. Int fields use the fifth argument instead. For example, a piso of
        ' 1500.5 is passed as 0 and then 1500.5.
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "pisosalarial", "Decimal", 0, Today, "", CSng(calPiso.Value), False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "comissaopadrao", "Decimal", 0, Today, "", CSng(calComissao.Value), False)

        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_tipo", "Int", CInt(optTipo.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_base", "Int", CInt(optBase.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_pa", "Int", CInt(optPA.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_tm", "Int", CInt(optTM.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_pecas", "Int", CInt(optPecas.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "loja_configcomissao", "calc_atende", "Int", CInt(optAtendimentos.EditValue), Today, "", 0, False)

        ' wl_ok becomes False only when the call throws. The exception text is dropped and a
        ' generic connection message is shown.
        Dim wl_ok As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsPadrao As New ServiceNVRetaguardaSoapClient
                wsPadrao = criar_obj_web(0)

                tbRetorno = wsPadrao.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports its result in the first row. When vf is False, its mensagem is shown
        ' and the form stays open so the user can correct the values and confirm again.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The form closes only after the server accepts the change.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Declining the prompt returns before any server call.
        If Not confirma("Configurações", "Pode usar este padrão para todas as lojas ?") Then
            Exit Sub
        End If
        Dim wl_ok As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                ' The current control values are sent with the same conversions as in cmdConfirma,
                ' together with the current store code. The result is handled like the
                ' single-store save.
                tbRetorno = WebServiceLocal.frmComissoesBasicoSalvarTodas(wn_wregcliente, CSng(calPiso.Value), CSng(calComissao.Value), CInt(optTipo.EditValue), CInt(optBase.EditValue), CInt(optPA.EditValue), CInt(optTM.EditValue), CInt(optPecas.EditValue), CInt(optAtendimentos.EditValue), stMenuComissoes.codloja)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsPadrao As New ServiceNVRetaguardaSoapClient
                wsPadrao = criar_obj_web(0)

                tbRetorno = wsPadrao.frmComissoesBasicoSalvarTodas(wn_wregcliente, CSng(calPiso.Value), CSng(calComissao.Value), CInt(optTipo.EditValue), CInt(optBase.EditValue), CInt(optPA.EditValue), CInt(optTM.EditValue), CInt(optPecas.EditValue), CInt(optAtendimentos.EditValue), stMenuComissoes.codloja)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without sending anything, so unsaved edits are lost.
        Me.Dispose()
    End Sub

End Class
