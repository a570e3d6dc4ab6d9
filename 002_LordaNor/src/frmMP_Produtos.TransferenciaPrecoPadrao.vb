Partial Public Class frmMP_Produtos

    ' Como em frmCR_VendasModelo: a transferência de estoque entre lojas do modelo do produto focado.
    Private Sub cmdTransferencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTransferencia.ItemClick
        ' Without a valid focused row, the row index read below would not point at a product.
        If Not linha_valida(GridView1) Then Exit Sub
        ' The model of the focused grid row is copied into stModelo before the dialog opens, and
        ' the brand is left blank.
        With tbMPModelo.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("cod_modelo")
            stModelo.descr_modelo = .Item("descricao") & ""
            stModelo.descr_marca = ""
        End With
        ' Both turnover dates get the first day of the current month, so any day in March gives
        ' March 1 for each.
        stTransferenciaAuto.dtgiro1 = primeiro_dia(Today)
        stTransferenciaAuto.dtgiro2 = primeiro_dia(Today)
        ' Disposing the default instance first makes ShowDialog open a new one, so nothing from an
        ' earlier opening carries over.
        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()
    End Sub

    ' Envia à plataforma o preço padrão gravado de cada cor do produto (mp_modelo_cor.preco/precoesp),
    ' com os mesmos SKUs que frmMP_AtualizarEstoque usa para os preços.
    Private Sub cmdPrecoPadrao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrecoPadrao.ItemClick
        If Not produto_para_stMarketPlace() Then Exit Sub
        If Not confirma("Preço Padrão", "Pode enviar o preço padrão do produto para o Marketplace ?") Then Exit Sub
        Dim ds As New DataSet
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmMP_Atualizacao_PrecoPadrao(wn_wregcliente, stMarketPlace.codmodelomp)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                ds = ws.frmMP_Atualizacao_PrecoPadrao(wn_wregcliente, stMarketPlace.codmodelomp)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' An empty dataset or a missing set of colour rows ends the send before any authentication
        ' is tried.
        If ds.Tables.Count = 0 OrElse ds.Tables("modelocor").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem preços para o produto.")
            Exit Sub
        End If

        ' The flag is cleared first so an earlier successful login cannot pass the check below.
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(True, True, False)
        If Not stMarketPlace.autenticacao_ok Then mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.") : Exit Sub

        ' Child SKUs use the old SKU only when the parameters row exists and its skuantigo is
        ' True.
        Dim wl_usar_sku As Boolean = ds.Tables("parametros").Rows.Count > 0 AndAlso ds.Tables("parametros").Rows(0)("skuantigo") = True
        For Each dm As DataRow In ds.Tables("modelocor").Rows
            Dim wc_skupai As String = dm("cod_modelo").ToString
            ' A null padrao counts as not default.
            Dim wl_padrao As Boolean = IIf(IsDBNull(dm("padrao")), False, dm("padrao"))
            If IIf(IsDBNull(dm("usarskuantigo")), False, dm("usarskuantigo")) Then
                ' This marker value sends the colour's own old SKU as the parent and forces the
                ' parent prices to be sent.
                If dm("skuantigo") = "NETV_COR_DIFERENTE" Then
                    wc_skupai = dm("skucorantigo")
                    wl_padrao = True
                Else
                    wc_skupai = dm("skuantigo")
                End If
            End If
            Dim wc_preco As String = retorna_valor_string(dm("preco"), 2)
            ' A null special price falls back to the normal price, so both carry the same
            ' two-decimal value.
            Dim wc_precoesp As String = retorna_valor_string(IIf(IsDBNull(dm("precoesp")), dm("preco"), dm("precoesp")), 2)
            Dim wc_filhos As String = ""
            ' Variations are the price rows whose codigo matches this colour's codigo, and each
            ' one uses its barcode as SKU unless the old SKU applies.
            For Each dp As DataRow In ds.Tables("precos").Select("codigo=" & CInt(dm("codigo")))
                Dim wc_sku As String = dp("codbarras")
                If wl_usar_sku AndAlso Trim(dp("skuantigo")) <> "" Then wc_sku = Trim(dp("skuantigo"))
                wc_filhos &= ",{'sku':'" & wc_sku & "','special_price':" & wc_precoesp & ",'price':" & wc_preco & "}"
            Next
            ' Every child starts with a comma, so ",{a},{b}" becomes "{a},{b}".
            If wc_filhos <> "" Then wc_filhos = wc_filhos.Substring(1)
            Dim wc_json As String
            ' Only a default colour sends prices on the parent as well as on each variation.
            If wl_padrao Then
                wc_json = "{'sku':'" & wc_skupai & "','special_price':" & wc_precoesp & ",'price':" & wc_preco & ",'variations':[" & wc_filhos & "]}"
            Else
                wc_json = "{'sku':'" & wc_skupai & "','variations':[" & wc_filhos & "]}"
            End If
            ' The first failed send stops the loop. Colours sent before it are not undone here,
            ' and no success message appears.
            If Not atualizar_preco_pluggto(wc_skupai, wc_json) Then Exit Sub
        Next
        mensagem("Preço Padrão", "Preço padrão enviado para o Marketplace.")
    End Sub

End Class
