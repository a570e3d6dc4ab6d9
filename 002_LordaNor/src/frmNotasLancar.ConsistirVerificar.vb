' Validates and compares a payable-note entry before it is saved. consiste_campos checks the
' header, the installments in tbTitulo, the supplier CNPJ and the NF-e access key, then asks the
' server through nota_ja_lancada whether the note is a duplicate. The verifica_altera_* functions
' compare the current data with snapshots taken at load (row 0 of tbCPNota, tbTituloCompara,
' tbListaPedidoCompara). A codnota of zero marks a new entry, which they always report as changed.
' The remaining handlers attach purchase orders to tbListaPedido or remove them, keep the net
' value equal to gross minus discount, and save or delete the grid layout.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraRichEdit.Commands.Internal
Imports DevExpress.XtraRichEdit.Layout

Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The checks run in a fixed order. At the first failure a message is shown and False is
    ''' returned, so the user sees one problem at a time. True comes only after every check passes.
    ''' The function has side effects: it fills missing installment discount and interest with 0 and
    ''' normalizes the access key text. The server duplicate check runs only after all local checks
    ''' pass.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If LookUpEdit1.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.")
            consiste_campos = False
            Exit Function
        End If

        If SearchLookUpEdit1.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.")
            consiste_campos = False
            Exit Function
        End If

        ' This applies only when editing an existing entry. find_dataset reads the "incidencia" of
        ' the newly selected group from tbSelecionaGrupo. The entry is refused if that value
        ' differs from wn_incidenciainicial, so a change of incidence must go through the transfer
        ' option instead.
        If stPagarNota.codnota <> 0 Then
            Dim incidencianova As Integer = Rotinas.find_dataset(tbSelecionaGrupo, "codigo", "incidencia", CInt(SearchLookUpEdit1.EditValue))
            If incidencianova <> wn_incidenciainicial Then
                Rotinas.mensagem("Atenção!", "Novo GRUPO/SUBGRUPO tem incidência diferente. Utilize opção de transferência de GRUPO/SUBGRUPO.")
                consiste_campos = False
                Exit Function
            End If
        End If

        ' The zero checks run before the sign check, so a gross value of 0 gets the "inform"
        ' message. The discount in CalcEdit2 may be zero but not negative.
        If CalcEdit1.Value = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o VALOR BRUTO.")
            consiste_campos = False
            Exit Function
        End If

        If CalcEdit3.Value = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o VALOR LÍQUIDO.")
            consiste_campos = False
            Exit Function
        End If

        If CalcEdit1.Value < 0 Or CalcEdit2.Value < 0 Or CalcEdit3.Value < 0 Then
            Rotinas.mensagem("Atenção!", "Valores não podem ser negativos.")
            consiste_campos = False
            Exit Function
        End If

        ' An entry with no installment rows cannot be saved.
        If tbTitulo.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "O lançamento deve ter pelo menos uma parcela para ser salvo.")
            consiste_campos = False
            Exit Function
        End If

        Dim c As Integer
        ' Every installment needs a due date and an original value. Missing discount and interest
        ' are set to 0 rather than rejected, so later comparisons and the save see numbers instead
        ' of DBNull.
        For c = 0 To tbTitulo.Rows.Count - 1
            Dim row As DataRow = tbTitulo.Rows(c)
            If IsDBNull(row("dtvencimento")) Then
                Rotinas.mensagem("Atenção!", "Vencimento da parcela deve ser informado.")
                consiste_campos = False
                Exit Function
            End If

            If IsDBNull(row("vloriginal")) Then
                Rotinas.mensagem("Atenção!", "Valor da parcela deve ser informado.")
                consiste_campos = False
                Exit Function
            End If

            If IsDBNull(row("vldesconto")) Then row("vldesconto") = 0
            If IsDBNull(row("vljuros")) Then row("vljuros") = 0
        Next
        ' AcceptChanges commits the defaulted values and marks all rows Unchanged. Any logic
        ' relying on Added or Modified RowState no longer sees these edits afterwards.
        tbTitulo.AcceptChanges()

        ' A CNPJ is required only when the supplier has CNPJ rows loaded. A null value and a value
        ' of 0 or less are both rejected.
        If tbCNPJFornecedor.Rows.Count <> 0 Then
            If IsDBNull(cmbCNPJ.EditValue) = True Then
                Rotinas.mensagem("Atenção!", "Selecione o CNPJ do Fornecedor.")
                consiste_campos = False
                Exit Function
            End If
            If (cmbCNPJ.EditValue <= 0) Then
                Rotinas.mensagem("Atenção!", "Selecione o CNPJ do Fornecedor.")
                consiste_campos = False
                Exit Function
            End If
        End If

        ' Spaces are stripped and the result is written back to the textbox, so the key that is
        ' later checked, compared and saved is the normalized one. An empty key skips validation.
        ' A non-empty key must be exactly 44 characters and pass validachavenfe.
        txtChaveAcesso.Text = RotinasNFE.tira_espacos(txtChaveAcesso.Text)
        txtChaveAcesso.Text = Trim(txtChaveAcesso.Text)
        If txtChaveAcesso.Text <> "" Then
            If Len(txtChaveAcesso.Text) <> 44 Then
                Rotinas.mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
                consiste_campos = False
                Exit Function
            End If
            If RotinasNFE.validachavenfe(txtChaveAcesso.Text) = False Then
                Rotinas.mensagem("Atenção!", "Chave de Acesso inválida.")
                consiste_campos = False
                Exit Function
            End If
        End If

        ' nota_ja_lancada also returns True when the server check fails, so a failed check blocks
        ' the save just like a real duplicate.
        If nota_ja_lancada() Then
            Rotinas.mensagem("Duplicidade", "Já existe uma NF com este número lançada para este fornecedor, ou com a mesma Chave de Acesso.")
            consiste_campos = False
            Exit Function
        End If

        ' "S" selects automatic posting. With zero or several installments the user is asked to
        ' confirm but may still proceed.
        If RadioGroup1.EditValue = "S" Then
            If tbTitulo.Rows.Count <> 1 Then
                If Not Rotinas.confirma("Lançamento Automático", "Não é aconselhável fazer LANÇAMENTO AUTOMÁTICO para contas com mais de uma parcela. Deseja salvar mesmo assim ?") Then
                    consiste_campos = False
                    Exit Function
                End If
            End If
        End If

        consiste_campos = True
    End Function

    ''' <summary>
    ''' so_numeros_dev decides whether the key is filtered. Its result becomes Handled, so a True
    ''' return discards the keystroke.
    ''' </summary>
    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        e.Handled = Rotinas.so_numeros_dev(e, txtChaveAcesso)
    End Sub

    ''' <summary>
    ''' Returns False without contacting the server when there is no CNPJ, no note number, or the
    ''' supplier's fantasia is "INDEFINIDO". Otherwise it asks the server, sending the client
    ''' register, the CNPJ key, the note number, codnota and the access key.
    ''' </summary>
    Public Function nota_ja_lancada() As Boolean
        If IsDBNull(cmbCNPJ.EditValue) Then
            nota_ja_lancada = False
            Exit Function
        End If
        If cmbCNPJ.EditValue = 0 Then
            nota_ja_lancada = False
            Exit Function
        End If
        ' The trimmed number is written back to the textbox, so the server and the later save see
        ' the same text.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            nota_ja_lancada = False
            Exit Function
        End If
        If stFornecedor.fantasia = "INDEFINIDO" Then
            nota_ja_lancada = False
            Exit Function
        End If

        Dim wl_novainc As Boolean = True
        Dim wl_duplicada As Boolean
        wl_duplicada = False
        ' When wc_tipoacesso is "D", WebServiceLocal is called directly. Otherwise a SOAP client
        ' from criar_obj_web(0) makes the call. In both branches the waiting indicator is closed
        ' in Finally.
        If wc_tipoacesso = "D" Then
            ' If the service call throws, wl_novainc becomes False, an error is shown, and the
            ' entry is treated as duplicated so it is not saved.
            Try
                exibir_aguardando()
                wl_duplicada = WebServiceLocal.dsPagar_DuplicidadeNF(wn_wregcliente, CInt(cmbCNPJ.EditValue), TextEdit1.Text, CInt(stPagarNota.codnota), txtChaveAcesso.Text)
            Catch ex As Exception
                wl_novainc = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim xsd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xsd = criar_obj_web(0)
                wl_duplicada = xsd.dsPagar_DuplicidadeNF(wn_wregcliente, CInt(cmbCNPJ.EditValue), TextEdit1.Text, CInt(stPagarNota.codnota), txtChaveAcesso.Text)
            Catch ex As Exception
                wl_novainc = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_novainc Then
            erro_comum("Não foi possível verificar duplicidade da NF.")
            wl_duplicada = True
        End If
        nota_ja_lancada = wl_duplicada
    End Function

    ''' <summary>
    ''' A new entry always counts as changed. Otherwise each header control is compared with row 0
    ''' of tbCPNota, which must exist whenever codnota is not zero. The function does not exit
    ''' early: every field is compared, and any single difference leaves the result True.
    ''' </summary>
    Public Function verifica_altera_cabecalho() As Boolean
        verifica_altera_cabecalho = False
        If stPagarNota.codnota = 0 Then
            verifica_altera_cabecalho = True
            Exit Function
        End If
        Dim wdr_dr As DataRow = tbCPNota.Rows(0)
        If stPagarNota.codigofornecedor <> wdr_dr("cod_fornecedor") Then
            verifica_altera_cabecalho = True
        End If
        If DateEdit1.DateTime <> wdr_dr("dtemissao") Then
            verifica_altera_cabecalho = True
        End If
        If TextEdit1.Text <> wdr_dr("nota") Then
            verifica_altera_cabecalho = True
        End If
        If LookUpEdit1.EditValue <> wdr_dr("cod_ccusto") Then
            verifica_altera_cabecalho = True
        End If
        If SearchLookUpEdit1.EditValue <> wdr_dr("cod_subgrupo") Then
            verifica_altera_cabecalho = True
        End If
        If CalcEdit1.EditValue <> wdr_dr("vlbruto") Then
            verifica_altera_cabecalho = True
        End If
        If CalcEdit2.EditValue <> wdr_dr("vldesconto") Then
            verifica_altera_cabecalho = True
        End If
        If CalcEdit3.EditValue <> wdr_dr("vlliquido") Then
            verifica_altera_cabecalho = True
        End If
        If RadioGroup1.EditValue <> wdr_dr("automatico") Then
            verifica_altera_cabecalho = True
        End If
        If MemoEdit1.Text <> wdr_dr("obs") Then
            verifica_altera_cabecalho = True
        End If
        If txtChaveAcesso.Text <> wdr_dr("chaveacesso") Then
            verifica_altera_cabecalho = True
        End If

        ' The CNPJ needs null-aware handling. A stored null with an empty or 0 control counts as
        ' unchanged. A stored value with a null control counts as changed.
        If IsDBNull(wdr_dr("chavecnpj")) Then
            If IsDBNull(cmbCNPJ.EditValue) = False Then
                If cmbCNPJ.EditValue <> 0 Then
                    verifica_altera_cabecalho = True
                End If
            End If
        Else
            If (IsDBNull(cmbCNPJ.EditValue)) Then
                verifica_altera_cabecalho = True
            Else
                If cmbCNPJ.EditValue <> wdr_dr("chavecnpj") Then
                    verifica_altera_cabecalho = True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' EndEdit first pushes any cell still being edited into tbTitulo, so that edit is included in
    ''' the comparison. Rows are compared by position with tbTituloCompara. For example, 3 current
    ''' rows against 2 saved returns True at once, and reordering identical installments also counts
    ''' as a change.
    ''' </summary>
    Public Function verifica_altera_titulo() As Boolean
        CptituloBindingSource.EndEdit()
        verifica_altera_titulo = False
        If stPagarNota.codnota = 0 Then
            verifica_altera_titulo = True
            Exit Function
        End If
        If tbTitulo.Rows.Count <> tbTituloCompara.Rows.Count Then
            verifica_altera_titulo = True
            Exit Function
        End If
        Dim n_li As Integer
        For n_li = 0 To tbTitulo.Rows.Count - 1
            Dim wdr_dr = tbTitulo.Rows(n_li)

            If wdr_dr("nparcela") <> tbTituloCompara.Rows(n_li)("nparcela") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("titulo") <> tbTituloCompara.Rows(n_li)("titulo") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("dtvencimento") <> tbTituloCompara.Rows(n_li)("dtvencimento") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("vloriginal") <> tbTituloCompara.Rows(n_li)("vloriginal") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("vldesconto") <> tbTituloCompara.Rows(n_li)("vldesconto") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("vljuros") <> tbTituloCompara.Rows(n_li)("vljuros") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("cod_local") <> tbTituloCompara.Rows(n_li)("cod_local") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If wdr_dr("documento") <> tbTituloCompara.Rows(n_li)("documento") Then
                verifica_altera_titulo = True
                Exit Function
            End If
        Next
    End Function

    ''' <summary>
    ''' Works like verifica_altera_titulo, but only cod_pedido is compared, position by position,
    ''' with tbListaPedidoCompara.
    ''' </summary>
    Public Function verifica_altera_pedido() As Boolean
        ListapedidoBindingSource.EndEdit()
        verifica_altera_pedido = False
        If stPagarNota.codnota = 0 Then
            verifica_altera_pedido = True
            Exit Function
        End If
        If tbListaPedido.Rows.Count <> tbListaPedidoCompara.Rows.Count Then
            verifica_altera_pedido = True
            Exit Function
        End If
        Dim n_li As Integer
        For n_li = 0 To tbListaPedido.Rows.Count - 1
            Dim wdr_dr = tbListaPedido.Rows(n_li)
            If wdr_dr("cod_pedido") <> tbListaPedidoCompara.Rows(n_li)("cod_pedido") Then
                verifica_altera_pedido = True
                Exit Function
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns True as soon as any installment has cod_status 2. Unlike the change checks, this
    ''' result does not depend on codnota.
    ''' </summary>
    Public Function verifica_titulo_baixado() As Boolean
        CptituloBindingSource.EndEdit()
        verifica_titulo_baixado = False
        Dim n_li As Integer
        For n_li = 0 To tbTitulo.Rows.Count - 1
            Dim wdr_dr = tbTitulo.Rows(n_li)
            If wdr_dr("cod_status") = 2 Then
                verifica_titulo_baixado = True
                Exit Function
            End If
        Next
    End Function

    ''' <summary>
    ''' The GridView1 layout is stored under this form's name.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Removes the layout stored under this form's name.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' frmNotasBuscarPedido must set wl_confirma to True for the handler to continue. The order
    ''' number it leaves in stPedido.codigopedido is used as the filter.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        wl_confirma = False
        frmNotasBuscarPedido.ShowDialog()
        If wl_confirma = False Then Exit Sub

        Dim wd_tabelas = New DataTable("tabelas")
        Dim wd_campos = New DataTable("campos")
        Dim wd_join = New DataTable("join")
        Dim wd_where = New DataTable("where")
        Dim wd_order = New DataTable("order")
        Dim wd_group = New DataTable("group")
        ' The tabelas_SELECT_* helpers build a query description rather than SQL text: pedcompra
        ' joined to fornecedor for fantasia, filtered by codigopedido equality and ordered by it.
        ' The server executes it, locally or through SOAP depending on wc_tipoacesso.
        tabelas_SELECT_criar(wd_tabelas, wd_campos, wd_join, wd_where, wd_order, wd_group)

        tabelas_SELECT_inserirtabela(wd_tabelas, "pedcompra", "pedcompra", 0)
        tabelas_SELECT_inserircampos(wd_campos, "pedcompra", "pedcompra.*")
        tabelas_SELECT_inserircampos(wd_campos, "pedcompra", "fornecedor.fantasia")
        tabelas_SELECT_inserirjoin(wd_join, "pedcompra", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirwhere(wd_where, "pedcompra", "codigopedido", "String", 0, Today, stPedido.codigopedido, 0, False, "=")
        tabelas_SELECT_inserirorder(wd_order, "pedcompra", "pedcompra.codigopedido")
        Dim tbpedidos = New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbpedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wd_tabelas, wd_campos, wd_where, wd_join, wd_order, wd_group)
            Else
                Dim xsd As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                xsd = criar_obj_web(0)
                tbpedidos = xsd.select_tabelas_padrao_unica(wn_wregcliente, wd_tabelas, wd_campos, wd_where, wd_join, wd_order, wd_group)
            End If
            fechar_aguardando()

            ' tb_Vazia identifies a failed load, which is reported separately from a valid result
            ' with no rows. Only the first returned row is used.
            If tb_Vazia(tbpedidos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            If tbpedidos.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Pedido de compra não encontrado.")
                Exit Sub
            End If

            ' Duplicates are detected by the internal "codigo" key stored in cod_pedido, not by
            ' the displayed order number.
            Dim wln_flag As Boolean = False
            Dim wdr_dr As DataRow
            Dim n_li As Integer
            For n_li = 0 To tbListaPedido.Rows.Count - 1
                wdr_dr = tbListaPedido.Rows(n_li)
                If wdr_dr("cod_pedido") = tbpedidos.Rows(0)("codigo") Then
                    wln_flag = True
                    Exit For
                End If
            Next
            If wln_flag Then
                Rotinas.mensagem("Atenção!", "O pedido " & tbpedidos.Rows(0)("codigopedido") & " já foi incluído.")
                Exit Sub
            End If

            ' An order from another supplier produces a warning but may still be added if the user
            ' confirms.
            If stPagarNota.codigofornecedor <> tbpedidos.Rows(0)("cod_fornecedor") Then
                If Not Rotinas.confirma("Fornecedor", "O pedido selecionado não é do Fornecedor " & LabelControl3.Text & ". Quer incluir mesmo assim ?") Then
                    Exit Sub
                End If
            End If

            ' The row is appended and then filled. AcceptChanges leaves it Unchanged, so additions
            ' are detected by verifica_altera_pedido's comparison with the snapshot, not by
            ' RowState.
            tbListaPedido.Rows.Add()
            Dim wdr As DataRow = tbListaPedido.Rows(tbListaPedido.Rows.Count - 1)
            wdr("cod_pedido") = tbpedidos.Rows(0)("codigo")
            wdr("codigopedido") = tbpedidos.Rows(0)("codigopedido")
            wdr("dtemissao") = tbpedidos.Rows(0)("dtemissao")
            wdr("vltotal") = tbpedidos.Rows(0)("vltotal")
            wdr("cod_fornecedor_pedido") = tbpedidos.Rows(0)("cod_fornecedor")
            wdr("cod_fornecedor_nota") = stPagarNota.codigofornecedor
            wdr.AcceptChanges()

        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception before the normal
            ' close would otherwise leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' frmPedidos opens in selection-only mode and returns the chosen order through stPedido. The
    ''' duplicate and supplier checks match the other add path, but the values come straight from
    ''' stPedido with no server query.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        stPedido.somenteselecionar = True
        stPedido.confirma = False
        frmPedidos.ShowDialog()
        If stPedido.confirma Then
            Dim wln_flag As Boolean = False
            Dim wdr_dr As DataRow
            Dim n_li As Integer
            For n_li = 0 To tbListaPedido.Rows.Count - 1
                wdr_dr = tbListaPedido.Rows(n_li)
                If wdr_dr("cod_pedido") = stPedido.codigo Then
                    wln_flag = True
                    Exit For
                End If
            Next
            If wln_flag Then
                Rotinas.mensagem("Atenção!", "O pedido " & stPedido.codigopedido & " já foi incluído.")
                Exit Sub
            End If

            If stPedido.cod_fornecedor <> stPagarNota.codigofornecedor Then
                If Not Rotinas.confirma("Fornecedor", "O pedido selecionado não é do Fornecedor " & LabelControl3.Text & ". Quer incluir mesmo assim ?") Then
                    Exit Sub
                End If
            End If

            tbListaPedido.Rows.Add()
            Dim wdr As DataRow = tbListaPedido.Rows(tbListaPedido.Rows.Count - 1)
            wdr("cod_pedido") = stPedido.codigo
            wdr("codigopedido") = stPedido.codigopedido
            wdr("dtemissao") = stPedido.dtemissao
            wdr("vltotal") = stPedido.vltotal
            wdr("cod_fornecedor_pedido") = stPedido.cod_fornecedor
            wdr("cod_fornecedor_nota") = stPagarNota.codigofornecedor
            wdr.AcceptChanges()

        End If

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not Rotinas.linha_valida(GridView2) Then Exit Sub

        ' The grid's selected row index is used directly as the index into tbListaPedido.
        Dim wdr_dr As DataRow = tbListaPedido.Rows(Rotinas.wn_linhadev(GridView2))
        If Not Rotinas.confirma("Excluir Pedido", "Pode excluir pedido " & wdr_dr("codigopedido") & " da lista de pedidos do Lançamento ?") Then
            Exit Sub
        End If

        ' The row was already committed, so Delete marks it Deleted and AcceptChanges then removes
        ' it from the table. The lower row count is what verifica_altera_pedido detects.
        wdr_dr.Delete()
        wdr_dr.AcceptChanges()

    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        ' The net value is recomputed whenever gross or discount changes. For example, a gross of
        ' 1000 with a discount of 150 sets the net to 850.
        CalcEdit3.EditValue = CalcEdit1.EditValue - CalcEdit2.EditValue
    End Sub

    Private Sub CalcEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit2.EditValueChanged
        CalcEdit3.EditValue = CalcEdit1.EditValue - CalcEdit2.EditValue
    End Sub

    Public Function recalcula_valor_total() As Boolean
        Return True
    End Function

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        Dim n_li As Integer
        ' Selects the first group whose "mercadoria" flag is True. If no row has the flag, the
        ' current selection stays unchanged.
        For n_li = 0 To tbSelecionaGrupo.Rows.Count - 1
            Dim wdr_dr = tbSelecionaGrupo.Rows(n_li)
            If wdr_dr("mercadoria") = True Then
                SearchLookUpEdit1.EditValue = wdr_dr("codigo")
                Exit For
            End If
        Next
    End Sub
End Class
