' Runs the purchase-order search on this form. Option groups show or hide filter controls, and
' picker dialogs fill in the supplier and model choices. Two query paths then load rows into the
' shared table tbPedcompra_consulta, which the grid shows through PedcompraconsultaBindingSource.
' filtrar_pedidos checks the option combination and sends value ranges to a filter service call,
' while carrega_pedido_opcoes builds a SELECT description out of DataTables to look up orders by
' key, order number or status. Both paths use the local service when the access type is "D" and a
' SOAP client otherwise, and show the waiting indicator during the call.
Partial Public Class frmPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Supplier code chosen in the picker. filtrar_pedidos reads it only when the supplier filter
    ''' is on, so a leftover value after the filter is switched off has no effect.
    ''' </summary>
    Private wn_codigofornecedor As Integer = 0

    ''' <summary>
    ''' Option 1 shows the model header button, which opens the picker through
    ''' fraModelo_CustomButtonClick, and the reference label. Hiding them keeps the chosen model and
    ''' label text.
    ''' </summary>
    Private Sub optReferencia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optReferencia.SelectedIndexChanged
        If optReferencia.EditValue = 1 Then
            fraModelo.CustomHeaderButtons.Item(0).Properties.Visible = True
            lblReferencia.Visible = True
        Else
            fraModelo.CustomHeaderButtons.Item(0).Properties.Visible = False
            lblReferencia.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Option 1 turns on the date range. Otherwise the pickers are disabled and filtrar_pedidos
    ''' falls back to its wide default range.
    ''' </summary>
    Private Sub radioEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioComSemData.SelectedIndexChanged
        If radioComSemData.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
            fraPeriodo.CustomHeaderButtons.Item(0).Properties.Visible = True
        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False
            fraPeriodo.CustomHeaderButtons.Item(0).Properties.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Only the frame title changes here. The optData value itself is passed to the service to pick
    ''' which date the range applies to.
    ''' </summary>
    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        If optData.EditValue = 1 Then
            fraPeriodo.Text = "Período de Entrega"
        Else
            fraPeriodo.Text = "Período de Emissão"
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_pedidos()
    End Sub
    Public Function filtrar_pedidos() As Boolean

        ' In each option group 1 means the filter is on and 2 means off. The labels serve as proof
        ' that a pick was confirmed, because the pickers set them only when confirma comes back
        ' true.
        If radioFornecedor.EditValue = 1 Then
            If Me.lblFornecedor.Text = "" Then
                Rotinas.mensagem("Atenção!", "Selecione o fornecedor.")
                Return False
            End If
        End If
        If optReferencia.EditValue = 1 Then
            If Me.lblReferencia.Text = "" Then
                Rotinas.mensagem("Atenção!", "Selecione uma referência/modelo.")
                Return False
            End If
        End If
        ' The store filter is not counted here, so a search with only a store filter is refused.
        If radioFornecedor.EditValue = 2 And radioComSemData.EditValue = 2 And optReferencia.EditValue = 2 Then
            Call Rotinas.mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Return False
        End If
        If optReferencia.EditValue = 1 And radioFornecedor.EditValue = 1 Then
            Call Rotinas.mensagem("Atenção!", "Filtro de Fornecedor e Referência não podem ser combinados.")
            Return False
        End If

        ' With no supplier filter, the range 0..999999 covers all codes. With a supplier chosen,
        ' both bounds equal its code, e.g. 42..42, which narrows the search to that one supplier.
        Dim wn_forcodi As Integer = 0
        Dim wn_forcodi2 As Integer = 999999
        If radioFornecedor.EditValue = 1 Then
            wn_forcodi = wn_codigofornecedor
            wn_forcodi2 = wn_codigofornecedor
        End If
        ' Zero is sent when no model filter is active.
        Dim wn_codigomodelos As Integer = 0
        If optReferencia.EditValue = 1 Then
            wn_codigomodelos = wn_codigomodelo
        End If
        ' These fixed wide bounds mean "any date" when the period filter is off.
        Dim wd_emissao1 As Date = "01/01/1980"
        Dim wd_emissao2 As Date = "01/01/2075"
        If radioComSemData.EditValue = 1 Then
            wd_emissao1 = dtEmissao1.DateTime
            wd_emissao2 = dtEmissao2.DateTime
        End If
        Dim wn_loja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If

        ' Column filters and old rows are cleared before the query so stale results are not mixed
        ' with the new search.
        GridView1.ClearColumnsFilter()
        tbPedcompra_consulta.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal. Any other value gets a SOAP client
            ' from Rotinas.criar_obj_web(0). Both receive the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPedcompra_consulta = WebServiceLocal.dsCompra_pedcompra_consulta_filtros_novo(VariaveisPublicas.wn_wregcliente, wn_forcodi, wn_forcodi2, optData.EditValue, wd_emissao1, wd_emissao2, wn_codigomodelos, wn_loja)
            Else
                Dim wobjtab As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjtab = Rotinas.criar_obj_web(0)
                tbPedcompra_consulta = wobjtab.dsCompra_pedcompra_consulta_filtros_novo(VariaveisPublicas.wn_wregcliente, wn_forcodi, wn_forcodi2, optData.EditValue, wd_emissao1, wd_emissao2, wn_codigomodelos, wn_loja)
            End If
            ' The waiting indicator is closed on success and again in the Catch, so a failed call
            ' does not leave it open.
            Rotinas.fechar_aguardando()
            ' Rebinding is required because the call returns a new table that replaces the field.
            PedcompraconsultaBindingSource.DataSource = tbPedcompra_consulta
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Looks up an order by number using search type 2. A blank entry is refused with a message,
    ''' and an empty result is reported as not found.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        GridView1.ClearColumnsFilter()
        txtPedido.Text = Trim(txtPedido.Text)
        If txtPedido.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o número do pedido.")
            Exit Sub
        End If
        carrega_pedido_opcoes(2, 0, txtPedido.Text)
        If tbPedcompra_consulta.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "Número de Pedido não encontrado.")
        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter does the same lookup as SimpleButton2, except that a blank entry is ignored
    ''' without a message.
    ''' </summary>
    Private Sub txtPedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPedido.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            GridView1.ClearColumnsFilter()
            txtPedido.Text = Trim(txtPedido.Text)
            If txtPedido.Text = "" Then
                Exit Sub
            End If
            carrega_pedido_opcoes(2, 0, txtPedido.Text)
            If tbPedcompra_consulta.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Número de Pedido não encontrado.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Describes the query as six DataTables filled by Rotinas helpers: pedcompra joined to
    ''' fornecedor for its trade name, ordered by codigopedido, with no grouping. wn_tipobusca 1
    ''' filters pedcompra.codigo by wn_codigo, 2 filters codigopedido by wc_numeropedido, and 3
    ''' filters cod_status by wn_codigo. Any other value adds no where row. On a failed call it
    ''' shows the error and returns False.
    ''' </summary>
    Public Function carrega_pedido_opcoes(wn_tipobusca As Integer, wn_codigo As Integer, wc_numeropedido As String) As Boolean

        Dim objtabelas As New DataTable("tabelas")
        Dim objcampos As New DataTable("campos")
        Dim objjoin As New DataTable("join")
        Dim objwhere As New DataTable("where")
        Dim objorder As New DataTable("order")
        Dim objgroup As New DataTable("group")
        ' tabelas_SELECT_criar runs first to prepare the six tables that the inserir helpers fill
        ' afterwards.
        Rotinas.tabelas_SELECT_criar(objtabelas, objcampos, objjoin, objwhere, objorder, objgroup)

        Rotinas.tabelas_SELECT_inserirtabela(objtabelas, "pedcompra", "pedcompra", 0)
        Rotinas.tabelas_SELECT_inserircampos(objcampos, "pedcompra", "pedcompra.*")
        Rotinas.tabelas_SELECT_inserircampos(objcampos, "pedcompra", "fornecedor.fantasia")
        Rotinas.tabelas_SELECT_inserirjoin(objjoin, "pedcompra", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")

        Select Case wn_tipobusca
            Case 1 '= busca pedido por chave
                Rotinas.tabelas_SELECT_inserirwhere(objwhere, "pedcompra", "pedcompra.codigo", "Int", wn_codigo, Today, "", 0, False, "=")
            Case 2 '= busca pedido por numeropedido
                Rotinas.tabelas_SELECT_inserirwhere(objwhere, "pedcompra", "codigopedido", "String", 0, Today, wc_numeropedido, 0, False, "=")
            Case 3 '= busca pedido por cod_status
                Rotinas.tabelas_SELECT_inserirwhere(objwhere, "pedcompra", "cod_status", "Int", wn_codigo, Today, "", 0, False, "=")
        End Select

        Rotinas.tabelas_SELECT_inserirorder(objorder, "pedcompra", "pedcompra.codigopedido")

        tbPedcompra_consulta.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' The where table is passed before the join table here, which differs from the
                ' order in which they were created.
                tbPedcompra_consulta = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, objtabelas, objcampos, objwhere, objjoin, objorder, objgroup)
            Else
                Dim wobjtab As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjtab = Rotinas.criar_obj_web(0)
                tbPedcompra_consulta = wobjtab.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, objtabelas, objcampos, objwhere, objjoin, objorder, objgroup)
            End If
            Rotinas.fechar_aguardando()
            PedcompraconsultaBindingSource.DataSource = tbPedcompra_consulta
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Resets the shared supplier structure, puts it in selection-only mode and opens frmFornecedor
    ''' modally. confirma is cleared first so that a cancelled dialog leaves the previous code and
    ''' label unchanged.
    ''' </summary>
    Private Sub fraFornecedor_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraFornecedor.CustomButtonClick
        VariaveisPublicas.stFornecedor.codigo = 0
        VariaveisPublicas.stFornecedor.confirma = False
        VariaveisPublicas.stFornecedor.mostrarelecionar = True
        VariaveisPublicas.stFornecedor.pedidocompra = True
        VariaveisPublicas.stFornecedor.mostrartodos = False
        VariaveisPublicas.stFornecedor.somenteselecionar = True
        VariaveisPublicas.stFornecedor.permitirindefinido = False
        VariaveisPublicas.stFornecedor.leituraXML = False
        VariaveisPublicas.stFornecedor.nomeform = Me.Name
        frmFornecedor.ShowDialog()
        If VariaveisPublicas.stFornecedor.confirma = True Then
            Me.wn_codigofornecedor = VariaveisPublicas.stFornecedor.codigo
            Me.lblFornecedor.Text = VariaveisPublicas.stFornecedor.fantasia
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern for models, with cod_fornecedorfiltrar sent as 0. The code and
    ''' label change only when the picker sets confirma.
    ''' </summary>
    Private Sub fraModelo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraModelo.CustomButtonClick
        VariaveisPublicas.stModelo.confirma = False
        VariaveisPublicas.stModelo.botao_selecionar = True
        VariaveisPublicas.stModelo.so_botao_selecionar = True
        VariaveisPublicas.stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If VariaveisPublicas.stModelo.confirma = True Then
            Me.wn_codigomodelo = VariaveisPublicas.stModelo.cod_modelo
            Me.lblReferencia.Text = VariaveisPublicas.stModelo.descr_modelo
        End If
    End Sub
    ''' <summary>
    ''' The grid layout is saved under the form name.
    ''' </summary>
    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        Call Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    ''' <summary>
    ''' Removes the layout saved under the same form name.
    ''' </summary>
    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        Me.Dispose()
    End Sub

End Class
