Partial Public Class frmMP_ProdutosManutencao

    Private Sub cmdTransferirTexto_Click(sender As Object, e As EventArgs) Handles cmdTransferirTexto.Click
        ' The text of the HTML tab becomes the full description that is saved.
        txtDescricaoCompleta.Text = RichEditControl1.Text
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Leaving this way does not set stMarketPlace.confirma, so the caller sees no save.
        If confirma("Sair", "Pode sair sem salvar ?") Then Me.Close()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' The trimmed text is written back, so the empty check and the saved value both use it.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do produto.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' A listing must carry at least one colour row before it can be saved.
        If dsProduto.Tables("mp_modelo_cor").Rows.Count = 0 Then
            mensagem("Atenção!", "Inclua ao menos uma cor.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma o produto ?") Then Exit Sub

        ' Builds a one-row table with the same column names preencher_campos reads, each typed as
        ' text, integer or decimal.
        Dim tbMPmodelo As New DataTable("mp_modelo")
        For Each wc_col In {"produtomp", "modelo", "marca", "genero", "categoria", "cest", "categoria1", "categoria2", "categoria3", "garantiadescr", "descricaomp"}
            tbMPmodelo.Columns.Add(wc_col, GetType(String))
        Next
        For Each wc_col In {"cod_modelo", "garantia", "cod_atrib01", "cod_atrib02", "cod_atrib03", "cod_atrib04", "cod_atrib05", "cod_atrib06", "cod_atrib07", "cod_atrib08"}
            tbMPmodelo.Columns.Add(wc_col, GetType(Integer))
        Next
        For Each wc_col In {"comprimento", "largura", "altura", "peso"}
            tbMPmodelo.Columns.Add(wc_col, GetType(Decimal))
        Next
        Dim row As DataRow = tbMPmodelo.NewRow
        row("cod_modelo") = stMarketPlace.codmodelo
        row("produtomp") = txtDescricao.Text
        row("modelo") = Trim(txtModelo.Text)
        row("marca") = Trim(txtMarca.Text)
        row("genero") = Trim(txtGenero.Text)
        row("categoria") = Trim(txtCategoria.Text)
        row("comprimento") = spComprimento.Value
        row("largura") = spLargura.Value
        row("altura") = spAltura.Value
        row("peso") = spPeso.Value
        row("garantia") = spGarantia.Value
        row("garantiadescr") = Trim(txtGarantia.Text)
        row("cest") = Trim(txtCEST.Text)
        row("categoria1") = Trim(txtCategoria1.Text)
        row("categoria2") = Trim(txtCategoria2.Text)
        row("categoria3") = Trim(txtCategoria3.Text)
        row("cod_atrib01") = LookUpEdit1.EditValue
        row("cod_atrib02") = LookUpEdit2.EditValue
        row("cod_atrib03") = LookUpEdit3.EditValue
        row("cod_atrib04") = LookUpEdit4.EditValue
        row("cod_atrib05") = LookUpEdit5.EditValue
        row("cod_atrib06") = LookUpEdit6.EditValue
        row("cod_atrib07") = LookUpEdit7.EditValue
        row("cod_atrib08") = LookUpEdit8.EditValue
        ' The full description is taken from the plain text box, not from the rich editor.
        row("descricaomp") = txtDescricaoCompleta.Text
        tbMPmodelo.Rows.Add(row)

        ' A copy is sent, so the call leaves dsProduto and the grid bound to it untouched.
        Dim tbMPmodelocor As DataTable = dsProduto.Tables("mp_modelo_cor").Copy
        tbMPmodelocor.TableName = "mp_modelo_cor"
        ' A new listing ("I") sends 0 as its marketplace code, and any other operation sends the
        ' existing code.
        Dim wn_codigomodelomp As Integer = IIf(stMarketPlace.operacao = "I", 0, stMarketPlace.codmodelomp)

        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Only the local call passes estoqueautomatico. The web service call takes five
                ' arguments.
                tbRetorno = WebServiceLocal.frmMP_InserirAlterarProduto(wn_wregcliente, stMarketPlace.codmodelo, wn_codigomodelomp, tbMPmodelo, tbMPmodelocor, stMarketPlace.estoqueautomatico)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbRetorno = ws.frmMP_InserirAlterarProduto(wn_wregcliente, stMarketPlace.codmodelo, wn_codigomodelomp, tbMPmodelo, tbMPmodelocor)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try

        ' The server answers in row 0. If vf is False, its message is shown and the form stays
        ' open for correction.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' This is set only after a successful save, so the caller can tell a save from a cancel.
        stMarketPlace.confirma = True
        Me.Close()
    End Sub

End Class
