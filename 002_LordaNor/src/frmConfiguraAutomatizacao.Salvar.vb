' Saves the automation settings entered in this form. The save link commits pending grid edits and
' runs the field checks. It then packs the choices into three DataTables and sends them, together
' with the channel and computer tables, to mp_configurar_automatizacao, through WebServiceLocal or
' a SOAP client depending on wc_tipoacesso. The form closes only when the server replies with a
' row whose vf is true, after wl_confirma is set. A radio handler toggles the priority frames, and
' the exit link closes the form without saving once the user confirms.
Imports System.CodeDom
Imports System.Net.Mail
Imports System.Security.Policy
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The form stays open on a failed check, a failed connection or a server rejection, so the
    ''' user can correct the values and retry; only success closes it through Dispose.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim Ind As Integer, dt_config As DataTable
        Dim dt_loja As DataTable, dt_transf As DataTable, wl_dadosenviados As Boolean, dtret As DataTable

        ' Committing the binding source and posting the active editor of all four grids moves
        ' values still being typed in a cell into the underlying tables before validation and
        ' copying read them.
        ComputadoresBindingSource.EndEdit()
        GridView1.PostEditor()
        GridView2.PostEditor()
        GridView3.PostEditor()
        GridView4.PostEditor()

        If Not consiste_campos() Then Exit Sub

        ' Single-row table whose column names are the keys sent to the server; the column types
        ' convert the editor values when they are assigned.
        dt_config = New DataTable("parametros")
        dt_config.Columns.Add("computador_sincronizacao", GetType(Integer))
        dt_config.Columns.Add("computador_estoque", GetType(Integer))
        dt_config.Columns.Add("auto_confirmadados", GetType(Boolean))
        dt_config.Columns.Add("auto_direcionapedido", GetType(Boolean))
        dt_config.Columns.Add("auto_redirecinar_recusas", GetType(Boolean))
        dt_config.Columns.Add("auto_direcionaatende", GetType(Integer))
        dt_config.Columns.Add("auto_direcionatransfere", GetType(Integer))
        dt_config.Columns.Add("auto_qtdemissaoatende", GetType(Integer))
        dt_config.Columns.Add("auto_prioridade", GetType(Boolean))
        dt_config.Columns.Add("auto_codlojaprioridade", GetType(Integer))
        dt_config.Columns.Add("auto_confirmaprioridade", GetType(Boolean))
        dt_config.Columns.Add("auto_emiteprioridade", GetType(Boolean))
        dt_config.Columns.Add("auto_qtdemissaoprioridade", GetType(Integer))
        dt_config.Columns.Add("PedidosEntreLojas", GetType(Boolean))
        dt_config.Columns.Add("enviosmspedidointerno", GetType(Boolean))
        dt_config.Columns.Add("msgsmspedidointerno", GetType(String))
        dt_config.Columns.Add("MargemPadraoLojas", GetType(Integer))
        dt_config.Columns.Add("MargemDiferenciadaLojas", GetType(Integer))
        dt_config.Columns.Add("CanalLojas", GetType(Integer))
        dt_config.Columns.Add("estoqueautomatico", GetType(Boolean))
        dt_config.Columns.Add("auto_fulfillment", GetType(Boolean))
        dt_config.Columns.Add("cancelamentofullautomatico", GetType(Boolean))
        dt_config.Columns.Add("diasbuscacancelamentofull", GetType(Integer))

        dt_config.Rows.Add()
        With dt_config.Rows(0)
            .Item("computador_sincronizacao") = cmbComputador.EditValue
            .Item("computador_estoque") = cmbComputadorEstoque.EditValue
            .Item("auto_direcionapedido") = optauto_direcionapedido.EditValue
            .Item("auto_redirecinar_recusas") = optauto_redirecinar_recusas.EditValue
            .Item("auto_direcionaatende") = optauto_direcionaatende.EditValue
            .Item("auto_direcionatransfere") = optauto_direcionatransfere.EditValue
            .Item("auto_qtdemissaoatende") = spQtdEmissaoAtende.Value
            .Item("auto_prioridade") = optauto_prioridade.EditValue
            ' The priority store code is sent only when priority is on; otherwise 0 is stored, so
            ' a leftover combo selection is not saved.
            If optauto_prioridade.EditValue = True Then
                .Item("auto_codlojaprioridade") = cmbLojaPrioridade.EditValue
            Else
                .Item("auto_codlojaprioridade") = 0
            End If
            .Item("auto_confirmaprioridade") = optauto_confirmaprioridade.EditValue
            .Item("auto_emiteprioridade") = optauto_emiteprioridade.EditValue
            .Item("auto_qtdemissaoprioridade") = spQtdEmissaoPrioridade.Value
            .Item("PedidosEntreLojas") = optPedidosEntreLojas.EditValue
            .Item("enviosmspedidointerno") = optenviosmspedidointerno.EditValue
            .Item("msgsmspedidointerno") = Trim(txtmsgsmspedidointerno.Text)
            .Item("MargemPadraoLojas") = spMargemPadraoLojas.Value
            .Item("MargemDiferenciadaLojas") = spMargemDiferenciadaLojas.Value
            ' The same pattern applies to the channel: it is kept only when orders between stores
            ' are enabled, otherwise 0 is sent.
            If optPedidosEntreLojas.EditValue = True Then
                .Item("CanalLojas") = cmbCanalLojas.EditValue
            Else
                .Item("CanalLojas") = 0
            End If
            .Item("estoqueautomatico") = optEstoqueAutomatico.EditValue
            .Item("auto_fulfillment") = optauto_fulfillment.EditValue
            .Item("cancelamentofullautomatico") = optcancelamentofullautomatico.EditValue
            .Item("diasbuscacancelamentofull") = spdiasbuscacancelamentofull.Value
        End With

        '--- Configuração de direcionamento de PEDIDO ATENDE ---
        dt_loja = New DataTable("envioatende")
        dt_loja.Columns.Add("cod_loja", GetType(Integer))
        dt_loja.Columns.Add("ordem", GetType(Integer))
        dt_loja.Columns.Add("rodizio", GetType(Integer))
        dt_loja.Columns.Add("auto_confirma", GetType(Boolean))
        dt_loja.Columns.Add("auto_emitenf", GetType(Boolean))

        ' Store rows are copied only when automatic order routing is on; with it off, the table is
        ' sent with its columns but no rows. Rows(Ind) addresses the row just added because the
        ' table starts empty and gains exactly one row per pass.
        If optauto_direcionapedido.EditValue = True Then
            For Ind = 0 To tbLojaAtende.Rows.Count - 1
                dt_loja.Rows.Add()
                With dt_loja.Rows(Ind)
                    .Item("cod_loja") = tbLojaAtende.Rows(Ind).Item("cod_loja")
                    .Item("ordem") = tbLojaAtende.Rows(Ind).Item("ordem")
                    .Item("rodizio") = tbLojaAtende.Rows(Ind).Item("rodizio")
                    .Item("auto_confirma") = tbLojaAtende.Rows(Ind).Item("auto_confirma")
                    .Item("auto_emitenf") = tbLojaAtende.Rows(Ind).Item("auto_emitenf")
                End With
            Next Ind
        End If

        '--- Configuração de direcionamento de PEDIDO TRANSFERE ---
        '--- transferência ---
        dt_transf = New DataTable("enviotransfere")
        dt_transf.Columns.Add("cod_loja", GetType(Integer))
        dt_transf.Columns.Add("cod_lojadestino", GetType(Integer))
        dt_transf.Columns.Add("ordem", GetType(Integer))
        dt_transf.Columns.Add("rodizio", GetType(Integer))
        dt_transf.Columns.Add("auto_emitenf", GetType(Boolean))

        ' This copy is gated by the routing option rather than by a separate transfer flag, so
        ' switching routing off also sends an empty transfer list.
        If optauto_direcionapedido.EditValue = True Then
            For Ind = 0 To tbLojaTransfere.Rows.Count - 1
                dt_transf.Rows.Add()
                With dt_transf.Rows(Ind)
                    .Item("cod_loja") = tbLojaTransfere.Rows(Ind).Item("cod_loja")
                    .Item("cod_lojadestino") = tbLojaTransfere.Rows(Ind).Item("cod_lojadestino")
                    .Item("ordem") = tbLojaTransfere.Rows(Ind).Item("ordem")
                    .Item("rodizio") = tbLojaTransfere.Rows(Ind).Item("rodizio")
                    .Item("auto_emitenf") = tbLojaTransfere.Rows(Ind).Item("auto_emitenf")
                End With
            Next Ind
        End If

        ' Starts true and is cleared by an exception in either branch; this is how a failed call
        ' is told apart from a server-side rejection below.
        wl_dadosenviados = True
        dtret = New DataTable
        ' Access type D calls WebServiceLocal directly, and any other value goes through the SOAP
        ' client. Both paths send the same six arguments, including tbCanal and tbComputadores as
        ' they stand in the form.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtret = WebServiceLocal.mp_configurar_automatizacao(wn_wregcliente, dt_config, dt_loja, dt_transf, tbCanal, tbComputadores)
            Catch ex As Exception
                wl_dadosenviados = False
            Finally
                ' Closing the wait indicator in Finally keeps it from staying on screen when the
                ' call throws.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one returned by criar_obj_web(0).
                wcliente = criar_obj_web(0)
                dtret = wcliente.mp_configurar_automatizacao(wn_wregcliente, dt_config, dt_loja, dt_transf, tbCanal, tbComputadores)
            Catch ex As Exception
                wl_dadosenviados = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_dadosenviados Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first row of the reply carries vf and mensagem; when vf is False, the server's
            ' message is shown and the form stays open.
            If dtret.Rows(0).Item("vf") = False Then
                erro_comum(dtret.Rows(0).Item("mensagem"))
                Exit Sub
            End If
            ' The in-memory stock flag is updated only after the server accepted the save, and
            ' wl_confirma tells the caller that the settings changed.
            stMarketPlace.estoqueautomatico = optEstoqueAutomatico.EditValue
            wl_confirma = True
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and the first failure shows its message and returns False;
    ''' the result is True only when every check passes.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If optauto_direcionapedido.EditValue = True Then
            If optauto_prioridade.EditValue = True Then
                If cmbLojaPrioridade.EditValue = 0 Then
                    mensagem("Atenção!", "Escolha a loja para atendimento prioritário.")
                    Return False
                End If
            Else
                ' Without priority, routing needs at least one row in either the serving list or
                ' the transfer list; one non-empty list is enough.
                If tbLojaAtende.Rows.Count = 0 And tbLojaTransfere.Rows.Count = 0 Then
                    mensagem("Atenção!", "Escolha as lojas para direcionamento do pedido.")
                    Return False
                End If
            End If
        End If

        If optPedidosEntreLojas.EditValue = True Then
            If cmbCanalLojas.EditValue = 0 Then
                mensagem("Atenção!", "Escolha o Canal de Vendas para uso em pedido entre lojas.")
                Return False
            End If
        End If

        Dim Ind As Integer, NomeLoja As String
        ' Transfer rows are checked even when routing is off. Example: a row with cod_loja 5 and
        ' cod_lojadestino 0 fails the first test, and the message names store 5 by its fantasia
        ' from tbLojaTodas; a row with 5 and 5 fails the second test.
        For Ind = 0 To tbLojaTransfere.Rows.Count - 1
            With tbLojaTransfere.Rows(Ind)
                If .Item("cod_lojadestino") = 0 Then
                    NomeLoja = find_dataset(tbLojaTodas, "codigo", "fantasia", CInt(.Item("cod_loja")))
                    mensagem("Atenção!", "Determine a loja de destino para transferências da loja " & NomeLoja & ".")
                    Return False
                End If
                If .Item("cod_loja") = .Item("cod_lojadestino") Then
                    mensagem("Atenção!", "Loja de origem e destino de transferência não pode ser a mesma.")
                    Return False
                End If
            End With
        Next

        ' A True result from verifica_loja_duplicada rejects the save.
        If verifica_loja_duplicada() Then
            Return False
        End If

        ' Example: fulfillment processing off with automatic fulfillment cancellation on is
        ' rejected; every other combination of the two options passes.
        If optauto_fulfillment.EditValue = False And optcancelamentofullautomatico.EditValue = True Then
            mensagem("Atenção!", "Para automatizar o CANCELAMENTO de pedidos Fulfillment, o PROCESSAMENTO desses pedidos também deve ser automatizado.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The option's EditValue is used directly as a Boolean, so the four priority frames are
    ''' enabled only while priority is chosen.
    ''' </summary>
    Private Sub optauto_prioridade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optauto_prioridade.SelectedIndexChanged
        fraPrioridade1.Enabled = optauto_prioridade.EditValue
        fraPrioridade2.Enabled = optauto_prioridade.EditValue
        fraPrioridade3.Enabled = optauto_prioridade.EditValue
        fraPrioridade4.Enabled = optauto_prioridade.EditValue
    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Answering no keeps the form open; answering yes discards the edits and leaves
        ' wl_confirma untouched.
        If confirma("Sair", "Deseja sair sem salvar as configurações ?") Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
End Class
