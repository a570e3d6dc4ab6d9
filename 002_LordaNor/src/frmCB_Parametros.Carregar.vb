' Loads the cashback parameter form. On Load it first fetches the default sending channel and
' stores it in wn_canalenvio, then requests a batch of tables in one server call and copies the
' cb_parametros row into the editors. Both loaders use the local web service when wc_tipoacesso is
' "D" and a retaguarda SOAP client otherwise, and both wrap the call in the waiting indicator. On
' failure they report through erro_comum and return False, and Load then disposes the form. The
' channel must be loaded first because the cb_tipomensagem request filters on wn_canalenvio.
Imports DevExpress.XtraEditors

Partial Public Class frmCB_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCB_Parametros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Disposing and exiting here means the form is closed without ever showing its editors.
        If carregar_canal_padrao() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' carregar_canal_padrao has already rejected an empty table, so Rows(0) exists here; its
        ' canalpadrao value becomes the filter for the message types requested next.
        wn_canalenvio = tbCanalEnvio.Rows(0).Item("canalpadrao")

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


        ' Each editor takes the matching column of the first cb_parametros row; the option groups
        ' are set through EditValue, so the stored value selects their item.
        With dsTabelas.Tables("cb_parametros").Rows(0)
            calvlcashmin.Value = .Item("vlcashmin")
            calvlvendamin.Value = .Item("vlvendamin")
            spvalidadedias.Value = .Item("validadedias")
            spvalidadediasreativado.Value = .Item("validadediasreativado")
            calpercentualmin.Value = .Item("percentualmin")
            calpercentualminreativado.Value = .Item("percentualminreativado")
            spdiasvencidoreativa.Value = .Item("diasvencidoreativa")
            optArredondamento.EditValue = .Item("arredondar")
            optliberausomesmodia.EditValue = .Item("liberausomesmodia")
            optconsiderarvendadesconto.EditValue = .Item("considerarvendadesconto")
            spLimite.Value = .Item("limite")
            spLimiteMaximo.Value = .Item("limitemaximo")
            optpermitirparafuncionario.EditValue = .Item("permitirparafuncionario")
            optpermiteparcial.EditValue = .Item("permiteparcial")
            optUtilizacaoMultipla.EditValue = .Item("UtilizacaoMultipla")
            optcanalpadrao.EditValue = .Item("canalpadrao")
            optenviosmslocal.EditValue = .Item("enviosmslocal")
        End With

        ' The SMS account frame is shown only when the user's descricao is exactly "VELMEREX".
        If stUsuario.descricao = "VELMEREX" Then
            fraContaSMS.Visible = True
        Else
            fraContaSMS.Visible = False
        End If

        ' Expanding every group means the grouped rows are visible when the form opens.
        GridView2.ExpandAllGroups()
    End Sub

    Public Function carregar_canal_padrao() As Boolean
        tbCanalEnvio.Rows.Clear()

        Try
            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbCanalEnvio = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "canalpadrao", "codigo", "")
            Else
                Dim webRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built with New is replaced by the one returned from criar_obj_web(0),
                ' and that returned client makes the call.
                webRetaguarda = criar_obj_web(0)

                tbCanalEnvio = webRetaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "canalpadrao", "codigo", "")
            End If
            fechar_aguardando()

            ' An empty result fails the load through two checks, tb_Vazia and then the row count,
            ' and both show the same message.
            If tb_Vazia(tbCanalEnvio) = True Then
                erro_comum("Não foi possível determinar o Canal Padrão de envio.")
                Return False
            End If

            If tbCanalEnvio.Rows.Count = 0 Then
                erro_comum("Não foi possível determinar o Canal Padrão de envio.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Closing the waiting indicator here keeps it from staying open when the service call
            ' throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carregar_dataset() As Boolean
        Dim tbPO As New LordaNor.dsApoio.TabelasSelectDataTable

        ' Each inserir_pedido_select adds one request row to tbPO; all of them go to the server
        ' together in one carrega_lista_tabelas call, and each result table is later found by its
        ' name.
        inserir_pedido_select(tbPO, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        ' This request filters on cod_tipo equal to stCashBack.codtipocashcupom and canalenvio
        ' equal to wn_canalenvio, so it relies on Load having set that value.
        inserir_pedido_select(tbPO, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", stCashBack.codtipocashcupom, "canalenvio", wn_canalenvio, "codigo", "", "")

        inserir_pedido_select(tbPO, "venda_pagto", "venda_pagto", "codigo,descricao,cod_grupo,cashback,descontoforma", "", 0, "", 0, "cod_grupo,descricao", "", "")
        inserir_pedido_select(tbPO, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPO, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPO, "loja", "loja", "codigo,fantasia,cod_tipomsg,cod_wa", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(tbPO, "cb_wa", "cb_wa", "*", "", 0, "", 0, "codigo", "", "")

        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tbPO)
            Else
                Dim webRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webRetaguarda = criar_obj_web(0)

                dsTabelas = webRetaguarda.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tbPO)
            End If
            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Tables(name) returns Nothing for a name the server did not return, which would leave
            ' that binding source with no data.
            VendapagtogrupoBindingSource.DataSource = dsTabelas.Tables("venda_pagtogrupo")
            VendapagtoBindingSource.DataSource = dsTabelas.Tables("venda_pagto")
            CbtipomensagemBindingSource.DataSource = dsTabelas.Tables("cb_tipomensagem")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            CbwaBindingSource.DataSource = dsTabelas.Tables("cb_wa")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
