Partial Public Class frmMP_Produtos

    ''' <summary>
    ''' Lists the marketplace products whose name holds wc_modelo, or of one brand when
    ''' wn_codmarca is not 0; both empty lists every product.
    ''' </summary>
    Function carregar_produtos(wc_modelo As String, wn_codmarca As Integer) As Boolean
        ' Only a successful call replaces tbMPModelo. When the call throws, the previous table and
        ' grid contents stay as they were and False is returned.
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service class directly. Any other type goes through
            ' the SOAP client from criar_obj_web(0). Every server call in this form follows the
            ' same pattern.
            If wc_tipoacesso = "D" Then
                tbMPModelo = WebServiceLocal.frmMP_ProdutosMarketplace_Painel(wn_wregcliente, wc_modelo, wn_codmarca)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbMPModelo = ws.frmMP_ProdutosMarketplace_Painel(wn_wregcliente, wc_modelo, wn_codmarca)
            End If
            ' The wait indicator is closed before binding and before any message box.
            fechar_aguardando()
            ' The grid is bound only after the new table is assigned, so the row indexes used by
            ' the other handlers point into the table on screen.
            ModelocompletoBindingSource.DataSource = tbMPModelo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the focused product into stMarketPlace for the dialogs that read it.
    ''' </summary>
    Function produto_para_stMarketPlace() As Boolean
        ' Returns before writing anything to stMarketPlace, so every caller simply exits when no
        ' valid row is focused.
        If Not linha_valida(GridView1) Then Return False
        With tbMPModelo.Rows(wn_linhadev(GridView1))
            stMarketPlace.codmodelo = .Item("cod_modelo")
            stMarketPlace.codmodelomp = .Item("codigo")
            ' Appending "" turns a DBNull SKU into an empty string instead of failing the
            ' assignment.
            stMarketPlace.skuantigo = .Item("skuantigo") & ""
            ' A null flag is stored as False, and a stored True or False is copied unchanged.
            stMarketPlace.usarskuantigo = IIf(IsDBNull(.Item("usarskuantigo")), False, .Item("usarskuantigo"))
        End With
        stMarketPlace.nomeform = Me.Name
        Return True
    End Function

    Private Sub cmdBuscaTodos_Click(sender As Object, e As EventArgs) Handles cmdBuscaTodos.Click
        carregar_produtos("", 0)
    End Sub

    Private Sub cmdBuscaMarca_Click(sender As Object, e As EventArgs) Handles cmdBuscaMarca.Click
        ' Both Nothing and DBNull count as no brand. Either would fail when passed as the Integer
        ' brand code.
        If cmbMarca.EditValue Is Nothing OrElse IsDBNull(cmbMarca.EditValue) Then
            mensagem("Atenção!", "Selecione a marca.")
            Exit Sub
        End If
        carregar_produtos("", cmbMarca.EditValue)
    End Sub

    Private Sub cmdBuscaModelo_Click(sender As Object, e As EventArgs) Handles cmdBuscaModelo.Click
        ' The trimmed text is written back into the box, so an entry of only spaces counts as
        ' empty and the box shows exactly what is searched.
        txtModelo.Text = Trim(txtModelo.Text)
        If txtModelo.Text = "" Then
            mensagem("Atenção!", "Informe o modelo.")
            Exit Sub
        End If
        carregar_produtos(txtModelo.Text, 0)
    End Sub

    Private Sub txtModelo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtModelo.KeyPress
        ' Pressing Enter runs the same check and search as the button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then cmdBuscaModelo_Click(sender, e)
    End Sub

    Private Sub cmdIncluir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluir.ItemClick
        ' A product is included from the model's stock list.
        frmMP_Estoque.Dispose()
        frmMP_Estoque.ShowDialog()
    End Sub

    Private Sub cmdAlterar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterar.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        ' The maintenance dialog is opened with operacao "A" after the focused product has been
        ' copied.
        stMarketPlace.operacao = "A"
        frmMP_ProdutosManutencao.Dispose()
        frmMP_ProdutosManutencao.ShowDialog()
    End Sub

    Private Sub cmdEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEstoque.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_Estoque.Dispose()
        frmMP_Estoque.ShowDialog()
    End Sub

    Private Sub cmdExcluirProduto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirProduto.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        ' Declining the confirmation leaves both the server and the list untouched.
        If Not confirma("Excluir", "Confirma exclusão do produto do Marketplace ?") Then Exit Sub
        Dim tb_vf As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_vf = WebServiceLocal.frmMP_ApagarProduto(wn_wregcliente, stMarketPlace.codmodelo, stMarketPlace.codmodelomp)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb_vf = ws.frmMP_ApagarProduto(wn_wregcliente, stMarketPlace.codmodelo, stMarketPlace.codmodelomp)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            ' Any exception is reported as a connection failure, and the row stays in the list.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' A vf of False is a refusal from the server. Its message is shown and the local list is
        ' kept.
        If tb_vf.Rows(0)("vf") = False Then
            erro_comum(tb_vf.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The row is removed locally only after the server accepted the deletion. AcceptChanges
        ' then drops it from the table instead of leaving it marked Deleted.
        tbMPModelo.Rows(wn_linhadev(GridView1)).Delete()
        tbMPModelo.AcceptChanges()
    End Sub

    Private Sub cmdBloqueio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBloqueio.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wn_codigo As Integer = tbMPModelo.Rows(wn_linhadev(GridView1))("codigo")
        ' The new value is the opposite of the current flag: a stored True gives False (release),
        ' and False gives True (block).
        Dim wl_bloqueio As Boolean = Not (tbMPModelo.Rows(wn_linhadev(GridView1))("bloqueioeditar") = True)
        If Not confirma("Bloqueio", IIf(wl_bloqueio, "Bloquear alteração do produto ?", "Liberar alteração do produto ?")) Then Exit Sub

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        ' The two tables describe a single update of bloqueioeditar on the mp_modelo row whose
        ' codigo is wn_codigo.
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "mp_modelo", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(campos, "mp_modelo", "bloqueioeditar", "Bit", 0, Today, "", 0, wl_bloqueio)
        Dim tb_vf As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_vf = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb_vf = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' On refusal the server's message is shown and the local flag keeps its old value.
        If tb_vf.Rows(0)("vf") = False Then
            erro_comum(tb_vf.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The local flag changes only after the server accepted. AcceptChanges keeps the row from
        ' staying marked as Modified.
        tbMPModelo.Rows(wn_linhadev(GridView1))("bloqueioeditar") = wl_bloqueio
        tbMPModelo.AcceptChanges()
    End Sub

    Private Sub cmdAtualizarEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarEstoque.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        ' Both fields are set on every call because stMarketPlace keeps its values between
        ' dialogs. A True left in atualizarapenasprecos by another caller would otherwise carry
        ' over.
        stMarketPlace.codmodeloatualizaestoque = stMarketPlace.codmodelo
        stMarketPlace.atualizarapenasprecos = False
        frmMP_AtualizarEstoque.Dispose()
        frmMP_AtualizarEstoque.ShowDialog()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Opens the price view for the focused product once it has been copied into stMarketPlace.
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_VerPrecos.Dispose()
        frmMP_VerPrecos.ShowDialog()
    End Sub

    Private Sub cmdPrecoCanal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrecoCanal.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_PrecoPorCanal.Dispose()
        frmMP_PrecoPorCanal.ShowDialog()
    End Sub

    Private Sub cmdApagarFoto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdApagarFoto.ItemClick
        ' Photo deletion goes through the color selection dialog, with the focused product already
        ' in stMarketPlace.
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_SelecionarCor.Dispose()
        frmMP_SelecionarCor.ShowDialog()
    End Sub

    Private Sub cmdExcluirCor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirCor.ItemClick
        ' Color exclusion reads the focused product from stMarketPlace, so the copy must succeed
        ' first.
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_ExcluirCor.Dispose()
        frmMP_ExcluirCor.ShowDialog()
    End Sub

    Private Sub cmdAtrelamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtrelamento.ItemClick
        ' Linking starts from the focused product, like the other product dialogs.
        If Not produto_para_stMarketPlace() Then Exit Sub
        frmMP_ProdutosAtrelamento.Dispose()
        frmMP_ProdutosAtrelamento.ShowDialog()
    End Sub

    Private Sub cmdListagemGeral_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdListagemGeral.ItemClick
        ' The general listing needs no focused product, so nothing is copied into stMarketPlace.
        frmMP_ProdutosAtrelamentoGeral.Dispose()
        frmMP_ProdutosAtrelamentoGeral.ShowDialog()
    End Sub

End Class
