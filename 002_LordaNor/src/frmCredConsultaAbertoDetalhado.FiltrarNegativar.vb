' Lists customer installments, either still open or already received depending on
' stCrediario.tipoconsulta, and lets the user filter, print, open related customer screens and
' flag or unflag customers as negativado in bulk. Load sets the layout and defaults, then
' carregar_dataset fetches the lookup tables and the first installment list in one round trip.
' filtrar_parcelas later re-queries only the installments. Both go through WebServiceLocal when
' wc_tipoacesso is "D" and through a SOAP client otherwise. Every handler shares tbParcelas and
' reaches a row through wn_linhadev on the focused grid row. The negativation action works on the
' "marcar" column and writes its result back into the same table.
Partial Public Class frmCredConsultaAbertoDetalhado
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCredConsultaAbertoDetalhado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The saved grid layout is restored first, so the column visibility set below overrides
        ' it.
        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)

        ' "A" gives the open layout, with the type and days frames shown and the payment columns
        ' hidden. Any other value gives the received layout with a payment-date period.
        If stCrediario.tipoconsulta = "A" Then
            Me.optTipo.EditValue = 1

            Me.fraTipo.Visible = True
            Me.fraDias.Visible = True
            Me.fraData.Visible = False
            Me.fraData.Text = "Período do Vencimento"
            Me.GridView1.Columns.Item("dtpagamento").Visible = False
            Me.GridView1.Columns.Item("vlpago").Visible = False

            Me.Text = "A Receber Detalhado"
            Me.fraCorrigido.Visible = True
        Else
            Me.optTipo.EditValue = 2
            Me.fraTipo.Visible = False
            Me.fraDias.Visible = False
            Me.fraData.Visible = True
            Me.fraData.Text = "Período do Pagamento"
            Me.GridView1.Columns.Item("dtpagamento").Visible = True
            Me.GridView1.Columns.Item("vlpago").Visible = True
            Me.Text = "Recebido Detalhado"
            Me.fraCorrigido.Visible = False
        End If

        ' The spin filters start at zero and the period runs from the first to the last day of the
        ' current month, per primeiro_dia and ultimo_dia applied to Today.
        sp1.Value = 0
        sp2.Value = 0
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

        ' carregar_dataset reads optLoja and cmbLoja for its first query, so these must be set
        ' before that call.
        optLoja.EditValue = 1
        cmbLoja.Enabled = True

        ' On a failed load the form is disposed and none of the remaining setup runs.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else
            ' The ndoc column is only ever shown here, when the first cred_parametros row has
            ' controlecheque True. Otherwise it keeps whatever visibility the restored layout gave
            ' it.
            If dsTabelas.Tables("cred_parametros").Rows(0).Item("controlecheque") = True Then
                Me.GridView1.Columns.Item("ndoc").Visible = True
            End If
        End If

        liberar_bloquear_botoes(navLoja)

    End Sub


    ''' <summary>
    ''' Builds a request for seven tables and asks the server for them together with the first
    ''' installment query, then binds the results. It returns False when no tables come back or on
    ''' any exception, closing the wait screen in both cases.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim tbpedido As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbpedido, "cred_status", "cred_status", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "cred_statusparcela", "cred_statusparcela", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "clientes_statuscrediario", "clientes_statuscrediario", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(tbpedido, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "cred_parametros", "cred_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "cred_faixajuros", "cred_faixajuros", "*", "", 0, "", 0, "inicio", "", "")

        ' Existing data is dropped before the call, so a failure leaves the form without lookup
        ' tables or rows.
        Me.dsTabelas.Tables.Clear()
        tbParcelas.Rows.Clear()

        ' Only "Q" asks for received installments, so "A" and any other value both query open
        ' ones.
        Dim aberto As Boolean = True
        If stCrediario.tipoconsulta = "Q" Then
            aberto = False
        End If

        ' Zero stands for all stores. Option 1 sends the store selected in cmbLoja.
        Dim codloja As Integer = 0
        If Me.optLoja.EditValue = 1 Then
            codloja = Me.cmbLoja.EditValue
        End If

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbpedido)
                ' The first query passes 0 and 0 for the two numeric filters and True for the
                ' following flag. filtrar_parcelas passes the spin values and False.
                tbParcelas = WebServiceLocal.frmParcelasDetalhado_Consulta(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, 0, 0, aberto, True, codloja)
            Else
                Dim Serv_juros As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client returned by criar_obj_web(0) replaces the instance created on the
                ' line above.
                Serv_juros = criar_obj_web(0)
                dsTabelas = Serv_juros.carrega_lista_tabelas(wn_wregcliente, tbpedido)
                tbParcelas = Serv_juros.frmParcelasDetalhado_Consulta(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, 0, 0, aberto, True, codloja)
            End If
            fechar_aguardando()

            ' Only the table count is checked here, so an empty installment list is accepted on
            ' the first load.
            If Me.dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.StatusgeralBindingSource.DataSource = Me.dsTabelas.Tables("status_geral")
            Me.LojaBindingSource.DataSource = Me.dsTabelas.Tables("loja")
            Me.ClientesstatuscrediarioBindingSource.DataSource = Me.dsTabelas.Tables("clientes_statuscrediario")
            Me.CredstatusBindingSource.DataSource = Me.dsTabelas.Tables("cred_status")
            Me.CredstatusparcelaBindingSource.DataSource = Me.dsTabelas.Tables("cred_statusparcela")
            Me.ConsultaparcelasBindingSource.DataSource = tbParcelas

            ' The store combo defaults to the first row of the loja table. Later filters use this
            ' value while optLoja is 1.
            Me.cmbLoja.EditValue = Me.dsTabelas.Tables("loja").Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Option 1 filters by the days spin values and any other option by the date period. Only one
    ''' of the two frames is visible at a time.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        If Me.optTipo.EditValue = 1 Then
            Me.fraDias.Visible = True
            Me.fraData.Visible = False
        Else
            Me.fraDias.Visible = False
            Me.fraData.Visible = True
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_parcelas()
    End Sub

    ''' <summary>
    ''' When optTipo is 1, sp1 and sp2 are sent as codcheque and cheque, so sp1=30 and sp2=60 send
    ''' 30 and 60. Otherwise both are sent as -1.
    ''' </summary>
    Function filtrar_parcelas() As Boolean

        Dim codcheque As Integer = -1
        Dim cheque As Integer = -1

        If Me.optTipo.EditValue = 1 Then
            codcheque = Convert.ToInt32(Me.sp1.Value)
            cheque = Convert.ToInt32(Me.sp2.Value)
        End If


        Dim aberto As Boolean = True
        If stCrediario.tipoconsulta = "Q" Then
            aberto = False
        End If

        Dim codloja As Integer = 0
        If Me.optLoja.EditValue = 1 Then
            codloja = Me.cmbLoja.EditValue
        End If

        ' The binding source still points at this table, so clearing it empties the grid even if
        ' the call below fails.
        tbParcelas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbParcelas = WebServiceLocal.frmParcelasDetalhado_Consulta(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, codcheque, cheque, aberto, False, codloja)
            Else
                Dim Serv_juros As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Serv_juros = criar_obj_web(0)
                tbParcelas = Serv_juros.frmParcelasDetalhado_Consulta(wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, codcheque, cheque, aberto, False, codloja)
            End If
            fechar_aguardando()

            ' An empty result is reported as a load failure and returns False. The button handler
            ' ignores the return value.
            If tb_Vazia(tbParcelas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.ConsultaparcelasBindingSource.DataSource = tbParcelas

            Me.GridView1.Focus()

        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try

        Return True

    End Function


    Private Sub navCadastroCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCadastroCliente.LinkClicked

        ' The focused grid row is translated to its tbParcelas index before codcli is read, so
        ' sorting or filtering the grid does not pick the wrong customer.
        If Not linha_valida(Me.GridView1) Then Exit Sub

        stCliente.codigo = tbParcelas.Rows(wn_linhadev(Me.GridView1))("codcli")
        wc_nomeform = Me.Name

        frmFichaClienteCrediario.ShowDialog()

    End Sub

    Private Sub navContratosCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContratosCliente.LinkClicked

        If Not linha_valida(Me.GridView1) Then Exit Sub

        stCliente.codigo = tbParcelas.Rows(wn_linhadev(Me.GridView1)).Item("codcli")
        stCliente.nome = tbParcelas.Rows(wn_linhadev(Me.GridView1)).Item("nome")

        ' The contracts form is opened with lojaretaguarda set to "L".
        stCrediario.lojaretaguarda = "L"

        frmCredContratosCliente.ShowDialog()

    End Sub

    Private Sub navNegativacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNegativacao.LinkClicked

        Dim i As Integer
        Dim cont As Integer, status_negativa As Integer
        cont = 0
        Dim ok As Boolean = True
        ' The first pass counts marked rows and takes the negativado value of the first one. For
        ' example, marked rows with 0, 0, 1 stop at the third row with a warning, because one
        ' action cannot both add and remove the flag.
        For i = 0 To tbParcelas.Rows.Count - 1
            Dim row As DataRow = tbParcelas.Rows(i)
            If row.Item("marcar") = True Then
                cont = cont + 1
                If cont = 1 Then
                    status_negativa = row.Item("negativado")
                Else
                    If row.Item("negativado") <> status_negativa Then
                        mensagem("Atenção!", "Não podem ser marcados clientes com Status de Negativado junto com clientes Não Negativados.")
                        ok = False
                        Exit For
                    End If
                End If
            End If
            row = Nothing
        Next

        If ok = False Then Exit Sub

        If cont = 0 Then
            mensagem("Atenção!", "Você deve marcar pelo menos um cliente.")
            Exit Sub
        End If

        Dim str As String

        ' A value of 0 requests negativation (tipo 2, negativar 1). Any other value requests
        ' removal (tipo 3, negativar 0).
        If status_negativa = 0 Then
            stCredChamado.tipo = 2
            stCredChamado.negativar = 1
            str = "Confirma negativação ?"
        Else
            stCredChamado.tipo = 3
            stCredChamado.negativar = 0
            str = "Confirma retirada de negativação ?"
        End If

        ' confirma is reset first, so the process continues only if the dialog sets it to True.
        stCredChamado.confirma = False
        frmChamadoNegativacaoMassa.ShowDialog()
        If stCredChamado.confirma = False Then Exit Sub

        If confirma("Negativação", str) = False Then Exit Sub

        ' tbEnvio holds each marked customer code once. Marked installments of customers 5, 5 and
        ' 8 send the codes 5 and 8.
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("codigo", GetType(System.Int32))

        For i = 0 To tbParcelas.Rows.Count - 1
            Dim row As DataRow = tbParcelas.Rows(i)
            If row.Item("marcar") = True Then
                Dim add As Boolean = True
                For j = 0 To tbEnvio.Rows.Count - 1
                    If row.Item("codcli") = tbEnvio.Rows(j).Item("codigo") Then
                        add = False
                        Exit For
                    End If
                Next
                If add Then
                    tbEnvio.Rows.Add()
                    tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("codigo") = row.Item("codcli")
                End If
            End If
            row = Nothing
        Next

        ' validacao turns False on any exception from either server path, and the wait screen is
        ' closed in Finally either way.
        Dim validacao As Boolean = True
        Dim tbChamado As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbChamado = WebServiceLocal.frmCredInserirChamadoNegativacaoMassa(wn_wregcliente, tbEnvio, stCredChamado.tipo, stUsuario.codigo, stCredChamado.textonegativa, stCredChamado.negativar)
            Catch ex As Exception
                validacao = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim serv_juros As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                serv_juros = criar_obj_web(0)
                tbChamado = serv_juros.frmCredInserirChamadoNegativacaoMassa(wn_wregcliente, tbEnvio, stCredChamado.tipo, stUsuario.codigo, stCredChamado.textonegativa, stCredChamado.negativar)
            Catch ex As Exception
                validacao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not validacao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first returned row carries the outcome. When vf is False its mensagem is shown
            ' and no local rows change.
            If tbChamado.Rows(0).Item("vf") = False Then
                erro_comum(tbChamado.Rows(0).Item("mensagem"))
            Else
                ' On success every installment of each sent customer, marked or not, gets the new
                ' negativado value, so the grid matches without a new query.
                For j = 0 To tbEnvio.Rows.Count - 1
                    For i = 0 To tbParcelas.Rows.Count - 1
                        Dim row As DataRow = tbParcelas.Rows(i)
                        If row.Item("codcli") = tbEnvio.Rows(j).Item("codigo") Then
                            row.Item("negativado") = stCredChamado.negativar
                        End If
                        row = Nothing
                    Next
                Next
            End If
        End If

    End Sub

    Private Sub navOcorrencias_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOcorrencias.LinkClicked

        If Not linha_valida(Me.GridView1) Then Exit Sub

        stCliente.codigo = tbParcelas.Rows(wn_linhadev(Me.GridView1)).Item("codcli")
        stCliente.nome = tbParcelas.Rows(wn_linhadev(Me.GridView1)).Item("nome")

        frmChamadosCliente.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing is printed for an empty list. The title follows the "Q" test used for the query.
        If tbParcelas.Rows.Count = 0 Then Exit Sub
        botao_imprimir(Me.GridControl1, GridView1, If(stCrediario.tipoconsulta = "Q", "Relatório de Parcelas Recebidas", "Relatório de Parcelas em Aberto"), True)
    End Sub

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim i As Integer
        ' Marking loops over the whole DataTable, so rows hidden by a grid filter are marked too.
        ' Unmarking does the same.
        For i = 0 To tbParcelas.Rows.Count - 1
            Dim row As DataRow = tbParcelas.Rows(i)
            row.Item("marcar") = True
            row = Nothing
        Next
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim i As Integer
        For i = 0 To tbParcelas.Rows.Count - 1
            Dim row As DataRow = tbParcelas.Rows(i)
            row.Item("marcar") = False
            row = Nothing
        Next
    End Sub

End Class
