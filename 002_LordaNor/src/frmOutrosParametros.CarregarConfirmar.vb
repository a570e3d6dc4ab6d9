' Loads store, parameter, mp_parametros and text tables into the form's editors, then saves the
' edited values back through the same web service. Both loading and saving pick the service by
' wc_tipoacesso: "D" uses webserviceLocal, and any other value uses a SOAP client from
' criar_obj_web(0). carrega_datasets must succeed before Load reads row 0 of each table. Confirm
' also reads tbLoja and tbParametros again. Save packs every setting into a one-row table and the
' store codes into a second table. The form closes only when the reply's vf is true.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports LordaNor.webLordaNorRetaguarda
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates

Partial Public Class frmOutrosParametros
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This fills each control from row 0 of the loaded tables. The FTP and velmerex frames are then
    ''' shown or hidden by tipofotoproduto and by the current user.
    ''' </summary>
    Private Sub frmOutrosParametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On failure the form disposes itself before any Rows(0) read, because indexing an empty
        ' table would throw.
        If carrega_datasets() = False Then
            Me.Dispose()
            Return
        End If

        ' Only row 0 of tbLoja feeds the prefix, though the query returns every active store. On
        ' save this single prefix is sent together with all loaded store codes.
        Me.txtPrefixoParcelamento.Text = Trim(tbLoja.Rows(0)("prefixo_parcelamento"))

        ' Values go straight from the DataRow into the editors through late-bound conversion. Each
        ' column is expected to hold a value, because a DBNull cannot convert to a spin editor's
        ' Decimal Value.
        Me.spMargemRecebimento.Value = tbParametros.Rows(0)("margem_recebimento")
        Me.optPontos.EditValue = tbParametros.Rows(0)("controle_pontos")
        Me.optEstoque.EditValue = tbParametros.Rows(0)("estoque_geral")
        Me.optRestricao.EditValue = tbParametros.Rows(0)("restricao_consulta_loja")
        Me.optMargemModeloCor.EditValue = tbParametros.Rows(0)("margem_modelocor")
        Me.optBaixaRetroativa.EditValue = tbParametros.Rows(0)("baixa_retroativa")
        Me.spMinimo.Value = tbParametros.Rows(0)("tcompraminimo")
        Me.spMaximo.Value = tbParametros.Rows(0)("tcompramaximo")
        ' Only row 0 of the defeito_texto table is shown. On save the text is trimmed and sent as
        ' wc_texto.
        Me.RichTextBox1.Text = tbTexto.Rows(0)("texto")
        Me.optAlteraPrecoAuto.EditValue = tbParametros.Rows(0)("alteraprecoauto")
        Me.optcustomediaponderada.EditValue = tbParametros.Rows(0)("customediaponderada")

        Me.optDescricaoExtrato.EditValue = tbParametros.Rows(0)("descricaopadraoextrato")

        Me.spDiaVale.Value = tbParametros.Rows(0)("diavale")
        Me.spParcelasVale.Value = tbParametros.Rows(0)("maxparcelasvale")
        Me.spExtensaoVale.Value = tbParametros.Rows(0)("extensaovale")
        Me.spTamanhoMotivo.Value = tbParametros.Rows(0)("tamanhomotivo")

        Me.optClienteTroca.EditValue = tbParametros.Rows(0)("ClienteTroca")
        ' This is read into Value here, but cmdConfirma saves it from EditValue.
        Me.caldiascupomtroca.Value = tbParametros.Rows(0)("diascupomtroca")
        ' This is the only setting saved into a System.Single column, so a fractional discount
        ' such as 2.5 is kept. Spin values saved into Int32 columns are converted to whole
        ' numbers.
        Me.calDescontoValeAutomatico.Value = tbParametros.Rows(0)("DescontoValeAutomatico")

        Me.optOrdemImpressaoCupom.EditValue = tbParametros.Rows(0)("OrdemImpressaoCupom")
        Me.optAlteraPrecoTroca.EditValue = tbParametros.Rows(0)("AlteraPrecoTroca")

        Me.txtObsPedidoVenda.Text = tbParametros.Rows(0)("ObsPedidoVenda")
        Me.txtObsSacolaCliente.Text = tbParametros.Rows(0)("ObsSacolaCliente")
        Me.optUsarCodigoEAN.EditValue = tbParametros.Rows(0)("UsarCodigoEAN")
        Me.optImpComprovanteFunc.EditValue = tbParametros.Rows(0)("ImpComprovanteFunc")
        Me.spTamanhoMotivoVendaEx.Value = tbParametros.Rows(0)("TamanhoMotivoVendaEx")
        Me.optDescontoValeAutomaticoPromo.EditValue = tbParametros.Rows(0)("DescontoValeAutomaticoPromo")
        Me.optImpressaoGerencial.EditValue = tbParametros.Rows(0)("ImpressaoGerencial")
        Me.spQtdDiasRelatorio.Value = tbParametros.Rows(0)("QtdDiasRelatorio")
        Me.optAlteracaoPrecoFechaCaixa.EditValue = tbParametros.Rows(0)("AlteracaoPrecoFechaCaixa")
        Me.spAlertaTransferenciaDias.Value = tbParametros.Rows(0)("AlertaTransferenciaDias")

        Me.opttiporecebimentocompra.EditValue = tbParametros.Rows(0)("tiporecebimentocompra")
        '---------------------------------------------------------------------------------------
        Me.optexibirfotopdv.EditValue = tbParametros.Rows(0)("exibirfotopdv")
        Me.optDescricaoItemNFE.EditValue = tbParametros.Rows(0)("DescricaoItemNFE")
        Me.spqtddiasmovimentocaixa.Value = tbParametros.Rows(0)("qtddiasmovimentocaixa")

        Me.optTipoTransferenciaAuto.EditValue = tbParametros.Rows(0)("tipo_transferencia_auto")
        '---------------------------------------------------------------------------------------
        Me.optrecebimentocompleto.EditValue = tbParametros.Rows(0)("recebimentocompleto")
        Me.optLancaPagarConciliacao.EditValue = tbParametros.Rows(0)("LancaPagarConciliacao")
        Me.optBuscaClienteNome.EditValue = tbParametros.Rows(0)("BuscaClienteNome")
        Me.optStatusInicialPedCompra.EditValue = tbParametros.Rows(0)("StatusInicialPedCompra")
        Me.optTipoExportarGrid.EditValue = tbParametros.Rows(0)("TipoExportarGrid")
        Me.optpedcompra_usarultimocusto.EditValue = tbParametros.Rows(0)("pedcompra_usarultimocusto")

        Me.optTransfCaixaMesmoDia.EditValue = tbParametros.Rows(0)("TransfCaixaMesmoDia")

        ' The FTP settings are loaded into the text boxes even when the FTP frame is hidden below.
        With tbMPParametros.Rows(0)
            'Ftp
            Me.txtFTP_host.Text = .Item("ftp_host")
            Me.txtFTP_usuario.Text = .Item("ftp_usuario")
            Me.txtFTP_senha.Text = .Item("ftp_senha")
            Me.txtFTP_caminho.Text = .Item("ftp_caminho")
            Me.txtFTP_imagem.Text = .Item("ftp_imagem")
            Me.optCompactar.EditValue = .Item("ftp_compactar")
        End With

        ' A tipofotoproduto of 1 hides both the FTP and the velmerex frames. Any other value shows
        ' the FTP frame, and the velmerex frame appears only when the user's descricao is exactly
        ' "VELMEREX".
        If tbParametros.Rows(0)("tipofotoproduto") = 1 Then
            fraFTP.Visible = False
            fraVelmerex.Visible = False
        Else
            fraFTP.Visible = True
            If stUsuario.descricao <> "VELMEREX" Then
                fraVelmerex.Visible = False
            Else
                fraVelmerex.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Describes a SELECT of codigo and prefixo_parcelamento from loja, with a condition on ativo
    ''' and ordered by codigo. It fetches that through select_tabelas_padrao_unica and loads
    ''' parametros, mp_parametros and defeito_texto whole through carrega_cadastro_padrao, keyed on
    ''' codigo. It returns True only when all four tables come back with data. Otherwise it shows an
    ''' error and returns False.
    ''' </summary>
    Function carrega_datasets() As Boolean
        ' These six tables start as empty shells. tabelas_SELECT_criar must shape them before the
        ' inserir calls add the table, fields, condition and order.
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        ' Every inserir call refers to the same "loja" name that is registered here as the table.
        tabelas_SELECT_inserirtabela(tbTabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(tbCampos, "loja", "codigo")
        tabelas_SELECT_inserircampos(tbCampos, "loja", "prefixo_parcelamento")
        tabelas_SELECT_inserirwhere(tbWhere, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(tbOrder, "loja", "codigo")

        ' These clear the current instances before the fetch replaces the variables. If a call
        ' throws, the three tables stay empty, while tbTexto keeps whatever it held.
        Me.tbLoja.Rows.Clear()
        Me.tbParametros.Rows.Clear()
        Me.tbMPParametros.Rows.Clear()

        Try
            exibir_aguardando()
            ' The same local-or-remote branch appears in cmdConfirma, so a change to how access
            ' mode is chosen must be made in both places.
            If wc_tipoacesso = "D" Then
                tbLoja = webserviceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbParametros = webserviceLocal.carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbMPParametros = webserviceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                tbTexto = webserviceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_texto", "codigo")

            Else
                ' The instance from New is replaced at once, so the calls below use the client
                ' that criar_obj_web(0) returns.
                Dim webserviceServidor As New ServiceNVRetaguardaSoapClient
                webserviceServidor = criar_obj_web(0)
                tbLoja = webserviceServidor.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbParametros = webserviceServidor.carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbMPParametros = webserviceServidor.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
                tbTexto = webserviceServidor.carrega_cadastro_padrao(wn_wregcliente, "defeito_texto", "codigo")
            End If
            ' The waiting indicator is closed here on success and in the Catch on failure, so it
            ' never stays open after this method.
            fechar_aguardando()

            ' Or evaluates all four tb_Vazia calls. The nested check also rejects a loja result
            ' that passes tb_Vazia but has zero rows, because Load reads tbLoja.Rows(0).
            If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Or tb_Vazia(tbMPParametros) Or tb_Vazia(tbTexto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            Else
                If tbLoja.Rows.Count = 0 Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return (False)
                End If
            End If

            Return (True)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try

    End Function

    ''' <summary>
    ''' Asks for confirmation and builds a table of store codes plus a one-row table of settings
    ''' whose column names the save service reads. It sends both through
    ''' frmOutrosParametrosComFTP_Salvar. A connection failure or a vf of False leaves the form open
    ''' with a message, and only success updates stFormulario and closes the form.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If confirma("Salvar", "Confirma Parametros ?") = False Then Return

        ' For example, if loja returned codes 1, 3 and 7, tb gets three rows holding 1, 3 and 7 in
        ' that order.
        Dim tb As New DataTable("lojas")
        tb.Columns.Add("codigo", System.Type.GetType("System.Int32"))
        ' Rows.Add() appends an empty row, and index i then addresses it. This relies on tb
        ' starting empty so that row i lines up with tbLoja row i.
        For i As Integer = 0 To tbLoja.Rows.Count - 1
            tb.Rows.Add()
            tb.Rows(i).Item("codigo") = tbLoja.Rows(i).Item("codigo")
        Next
        ' AcceptChanges marks the copied rows as Unchanged before they are sent.
        tb.AcceptChanges()


        Dim tbParam As DataTable

        ' Each column's type decides how the assigned editor value is converted. For example, a
        ' radio group value stored in an Int32 column must be numeric, while the wc_ options are
        ' kept as strings.
        tbParam = New DataTable("parametros")

        tbParam.Columns.Add("wc_prefixo", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wn_margemrecebimento", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wc_texto", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wl_controlepontos", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wl_estoquegeral", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wl_restricao", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wn_margemmodelocor", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wl_baixaretroativa", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wn_tminimo", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_tmaximo", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wc_alteraprecoauto", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wl_customediaponderada", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wn_diavale", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_maxparcelasvale", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_extensaovale", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_tamanhomotivo", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_ClienteTroca", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_diascupomtroca", System.Type.GetType("System.Int32"))

        ' Single, not Int32, so a fractional discount survives the conversion.
        tbParam.Columns.Add("wn_DescontoValeAutomatico", System.Type.GetType("System.Single"))
        tbParam.Columns.Add("wn_OrdemImpressaoCupom", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_AlteraPrecoTroca", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wc_ObsPedidoVenda", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wc_ObsSacolaCliente", System.Type.GetType("System.String"))

        tbParam.Columns.Add("wn_UsarCodigoEAN", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_tamanhomotivovendaex", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_DescontoValeAutomaticoPromo", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_descricaopadraoextrato", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_ImpComprovanteFunc", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wl_ImpressaoGerencial", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wn_QtdDiasRelatorio", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_AlteracaoPrecoFechaCaixa", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_AlertaTransferenciaDias", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_tiporecebimentocompra", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wl_exibirfotopdv", System.Type.GetType("System.Boolean"))
        tbParam.Columns.Add("wn_DescricaoItemNFE", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wn_qtddiasmovimentocaixa", System.Type.GetType("System.Int32"))
        ' Despite its wl_ prefix, this column is typed Int32. The column type, not the name,
        ' governs conversion.
        tbParam.Columns.Add("wl_tipo_transferencia_auto", System.Type.GetType("System.Int32"))

        tbParam.Columns.Add("wc_recebimentocompleto", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wc_LancaPagarConciliacao", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wc_BuscaClienteNome", System.Type.GetType("System.String"))
        tbParam.Columns.Add("wn_StatusInicialPedCompra", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wn_TipoExportarGrid", System.Type.GetType("System.Int32"))
        tbParam.Columns.Add("wl_pedcompra_usarultimocusto", System.Type.GetType("System.Boolean"))

        tbParam.Columns.Add("wc_TransfCaixaMesmoDia", System.Type.GetType("System.String"))


        'tabela: mp_parametros
        'Ftp - Fotos Produtos
        tbParam.Columns.Add("ftp_host", System.Type.GetType("System.String"))
        tbParam.Columns.Add("ftp_usuario", System.Type.GetType("System.String"))
        tbParam.Columns.Add("ftp_senha", System.Type.GetType("System.String"))
        tbParam.Columns.Add("ftp_caminho", System.Type.GetType("System.String"))
        tbParam.Columns.Add("ftp_imagem", System.Type.GetType("System.String"))
        tbParam.Columns.Add("ftp_compactar", System.Type.GetType("System.Boolean"))

        '-------------------------------------------------------------------------------

        Me.RichTextBox1.Text = Trim(Me.RichTextBox1.Text)
        ' All settings live in this single row. The service receives exactly one settings row.
        tbParam.Rows.Add()
        With tbParam.Rows(0)
            .Item("wc_prefixo") = txtPrefixoParcelamento.Text
            .Item("wn_margemrecebimento") = Me.spMargemRecebimento.Value
            .Item("wc_texto") = Me.RichTextBox1.Text
            .Item("wl_controlepontos") = Me.optPontos.EditValue
            .Item("wl_estoquegeral") = Me.optEstoque.EditValue
            .Item("wl_restricao") = Me.optRestricao.EditValue
            .Item("wn_margemmodelocor") = Me.optMargemModeloCor.EditValue
            .Item("wl_baixaretroativa") = Me.optBaixaRetroativa.EditValue
            .Item("wn_tminimo") = Me.spMinimo.Value
            .Item("wn_tmaximo") = Me.spMaximo.Value
            .Item("wc_alteraprecoauto") = Me.optAlteraPrecoAuto.EditValue
            .Item("wl_customediaponderada") = Me.optcustomediaponderada.EditValue

            .Item("wn_diavale") = Me.spDiaVale.Value
            .Item("wn_maxparcelasvale") = Me.spParcelasVale.Value
            .Item("wn_extensaovale") = Me.spExtensaoVale.Value
            .Item("wn_tamanhomotivo") = Me.spTamanhoMotivo.Value

            .Item("wn_ClienteTroca") = Me.optClienteTroca.EditValue
            ' EditValue is saved here, while Load filled this control through Value.
            .Item("wn_diascupomtroca") = Me.caldiascupomtroca.EditValue

            .Item("wn_DescontoValeAutomatico") = Me.calDescontoValeAutomatico.Value
            .Item("wn_OrdemImpressaoCupom") = Me.optOrdemImpressaoCupom.EditValue
            .Item("wn_AlteraPrecoTroca") = Me.optAlteraPrecoTroca.EditValue

            .Item("wc_ObsPedidoVenda") = Me.txtObsPedidoVenda.Text
            .Item("wc_ObsSacolaCliente") = Me.txtObsSacolaCliente.Text

            .Item("wn_UsarCodigoEAN") = Me.optUsarCodigoEAN.EditValue

            .Item("wn_tamanhomotivovendaex") = Me.spTamanhoMotivoVendaEx.Value

            .Item("wn_DescontoValeAutomaticoPromo") = Me.optDescontoValeAutomaticoPromo.EditValue

            .Item("wn_descricaopadraoextrato") = Me.optDescricaoExtrato.EditValue

            .Item("wn_ImpComprovanteFunc") = Me.optImpComprovanteFunc.EditValue

            .Item("wl_ImpressaoGerencial") = Me.optImpressaoGerencial.EditValue
            .Item("wn_QtdDiasRelatorio") = Me.spQtdDiasRelatorio.Value
            .Item("wn_AlteracaoPrecoFechaCaixa") = Me.optAlteracaoPrecoFechaCaixa.EditValue
            .Item("wn_AlertaTransferenciaDias") = Me.spAlertaTransferenciaDias.Value

            .Item("wn_tiporecebimentocompra") = Me.opttiporecebimentocompra.EditValue
            .Item("wl_exibirfotopdv") = Me.optexibirfotopdv.EditValue
            .Item("wn_DescricaoItemNFE") = Me.optDescricaoItemNFE.EditValue

            .Item("wn_qtddiasmovimentocaixa") = Me.spqtddiasmovimentocaixa.Value

            .Item("wl_tipo_transferencia_auto") = Me.optTipoTransferenciaAuto.EditValue

            .Item("wc_recebimentocompleto") = Me.optrecebimentocompleto.EditValue
            .Item("wc_LancaPagarConciliacao") = Me.optLancaPagarConciliacao.EditValue
            .Item("wc_BuscaClienteNome") = Me.optBuscaClienteNome.EditValue
            .Item("wn_StatusInicialPedCompra") = Me.optStatusInicialPedCompra.EditValue
            .Item("wn_TipoExportarGrid") = Me.optTipoExportarGrid.EditValue
            .Item("wl_pedcompra_usarultimocusto") = Me.optpedcompra_usarultimocusto.EditValue

            .Item("wc_TransfCaixaMesmoDia") = Me.optTransfCaixaMesmoDia.EditValue

            ' tipofotoproduto comes from the loaded tbParametros and cannot change on this form,
            ' so this matches the frame visibility set at Load. When it is 1, the FTP fields are
            ' sent blank with ftp_compactar True, whatever the hidden editors contain.
            If tbParametros.Rows(0)("tipofotoproduto") = 1 Then
                .Item("ftp_host") = ""
                .Item("ftp_usuario") = ""
                .Item("ftp_senha") = ""
                .Item("ftp_caminho") = ""
                .Item("ftp_imagem") = ""
                .Item("ftp_compactar") = True
            Else
                .Item("ftp_host") = txtFTP_host.Text
                .Item("ftp_usuario") = txtFTP_usuario.Text
                .Item("ftp_senha") = txtFTP_senha.Text
                .Item("ftp_caminho") = txtFTP_caminho.Text
                .Item("ftp_imagem") = txtFTP_imagem.Text
                .Item("ftp_compactar") = optCompactar.EditValue
            End If
        End With

        ' This flag becomes False only when creating the client or calling the service throws. The
        ' exception text is dropped and the user sees a generic connection message.
        Dim conectadoservidor As Boolean = True
        Dim retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Both the settings row and the store codes go in one call, so the service
                ' receives the shared settings together with every loaded store.
                retorno = webserviceLocal.frmOutrosParametrosComFTP_Salvar(wn_wregcliente, tbParam, tb)
            Catch ex As Exception
                conectadoservidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                ' As in carrega_datasets, the client actually used is the one criar_obj_web(0)
                ' returns.
                Dim webserviceServidor As New ServiceNVRetaguardaSoapClient
                webserviceServidor = criar_obj_web(0)
                retorno = webserviceServidor.frmOutrosParametrosComFTP_Salvar(wn_wregcliente, tbParam, tb)
            Catch ex As Exception
                conectadoservidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' The form stays open, so the user can retry without re-entering values.
        If conectadoservidor = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The reply is expected to have a row 0 with a boolean vf and a mensagem. The earlier
        ' Return keeps the still-empty retorno from being read here after a failed call.
        If retorno.Rows(0).Item("vf") = False Then
            erro_comum(retorno.Rows(0).Item("mensagem"))
            Return
        End If

        ' The new export type is copied into stFormulario so the rest of the program uses it
        ' without reloading parameters.
        stFormulario.TipoExportarGrid = optTipoExportarGrid.EditValue

        ' Dispose closes the form only after a successful save.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes the form without saving, which discards any edits.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Delegates to upload_imagem. No editor value is passed to it as an argument.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        upload_imagem()
    End Sub

End Class
