' Prepares the invoice emission form when it loads: it clears earlier results and per-invoice
' flags, shows the buttons that match the emission mode in stNFE.tipoemissao, then fills dsNota
' through carrega_dataset with the invoice, its items, the issuing store, the CFOP and related
' tables. After loading it derives the environment code and an interstate flag from those tables,
' and closes the form when loading or the status check fails. For marketplace invoices, emission
' runs at once through emitir_nfe_nova, the outcome goes to stMarketPlace.sucessonfe, and the form
' is disposed with no user interaction.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI


Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmNFE_Emitir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clears the PDF payload both locally and in stNFE so a result from a previous invoice
        ' cannot be shown or reused; the same reset is repeated after the mode setup.
        wc_base64PDF = ""
        stNFE.wc_base64PDF = ""


        stNFE.TAG_Velmerex = ""
        wl_interestadualnaocontribuinte = False
        wn_totalAproveitaCredito = 0
        ' The velmerex button shows only for the VELMEREX user, and never for marketplace invoices.
        If stUsuario.descricao = "VELMEREX" Then
            If stNFE.notamarketplace Then
                cmdTAGVelmerex.Visible = False
            Else
                cmdTAGVelmerex.Visible = True
            End If
        Else
            cmdTAGVelmerex.Visible = False
        End If
        ' Each mode shows one action: N and NL show emission, C shows the query button, CCe shows
        ' the correction panel. N also shows the XML button except for marketplace invoices, while
        ' C and CCe leave cmdXML as it was.
        Select Case stNFE.tipoemissao

            Case "N"

                cmdEmitir.Visible = True
                cmdConsulta.Visible = False
                cmdCCe.Visible = False
                fraCorrecao.Visible = False
                If stNFE.notamarketplace Then
                    cmdXML.Visible = False
                Else
                    cmdXML.Visible = True
                End If


            Case "NL"

                cmdEmitir.Visible = True
                cmdConsulta.Visible = False
                cmdCCe.Visible = False
                fraCorrecao.Visible = False
                cmdXML.Visible = False

            Case "C"

                cmdEmitir.Visible = False
                cmdConsulta.Visible = True
                cmdCCe.Visible = False
                fraCorrecao.Visible = False


            Case "CCe"

                cmdEmitir.Visible = False
                cmdConsulta.Visible = False
                cmdCCe.Visible = True
                txtCorrecao.Text = ""
                ' The next correction sequence comes from the row selected in the panel grid, so a
                ' cce_seq of 2 gives 3.
                With frmNFE_Painel.tbNotas.Rows(wn_linhadev(frmNFE_Painel.GridView1))
                    spSequencia.Value = .Item("cce_seq") + 1
                End With
                fraCorrecao.Visible = True
        End Select
        tabResultado.Visible = False
        lblPDF.Text = ""
        lblXML.Text = ""
        txtChaveAcesso.Text = ""
        lblCodigoRetorno.Text = ""
        MemoEdit1.Text = ""
        txtRetDocumento.Text = ""
        cmdEmitir.Enabled = True
        wc_base64PDF = ""
        stNFE.wc_base64PDF = ""
        lblNota.Text = stMarketPlace.nfe_auto_nota
        lblSerie.Text = stMarketPlace.nfe_auto_serie
        lblNatureza.Text = stMarketPlace.nfe_auto_natop
        ' Numbers of 10000000 or more hide both the number and series frames, so 9999999 stays
        ' visible and 10000000 hides them.
        If stMarketPlace.nfe_auto_nota >= 10000000 Then
            fraNumeroNota.Visible = False
            fraSerieNota.Visible = False
        End If
        Dim wl_carregou As Boolean
        wl_carregou = True
        ' On a failed load the form disposes itself inside Load, so none of the later steps that
        ' read dsNota run.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        wl_carregou = True
        If stNFE.tipoemissao = "NL" Then
            If Not stNFE.notamarketplace Then
                ' Only non-marketplace NL invoices are checked here; a cod_status other than 2
                ' stops the load, matching the message that only ready invoices can be emitted.
                If dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status") <> 2 Then
                    mensagem("Atenção!", "Apenas Notas Fiscais com Status de PRONTA podem ser emitidas.")
                    wl_carregou = False
                End If
            End If
        End If
        If wl_carregou Then
            ' The emission timestamp comes from the server clock through the hora table built in
            ' carrega_dataset, not from the local machine.
            wd_datahoraemissao = dsNota.Tables("hora").Rows(0).Item("horaservidor")
            ' The store's homologacao flag picks the environment code: True gives 2, anything else
            ' gives 1.
            If dsNota.Tables("loja").Rows(0).Item("homologacao") = True Then
                wc_ambiente = "2"
            Else
                wc_ambiente = "1"
            End If
            '------------------- Saber se é operação interestadual para verificar se há incidencia de diferencial de aliquota
            If dsNota.Tables("loja").Rows(0).Item("cod_regime") = 3 Or dsNota.Tables("loja").Rows(0).Item("cod_regime") = 2 Then
                ' The flag is set only when all four hold: regime code 2 or 3, store state
                ' different from the destination state, destination person code 1, and CFOP
                ' optBaseNormalICMS equal to 1.
                If dsNota.Tables("loja").Rows(0).Item("estado") <> dsNota.Tables("nfe_cabec").Rows(0).Item("d_estado") Then
                    If dsNota.Tables("nfe_cabec").Rows(0).Item("d_codpessoa") = 1 Then '1 - Não Contribuinte
                        If dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS") = 1 Then
                            wl_interestadualnaocontribuinte = True
                        End If
                    End If
                End If
            End If
            '----------------------------------------------------------------------------------------------
            If stNFE.notamarketplace Then
                Dim wl_sucesso As Boolean
                wl_sucesso = True
                ' Success needs both a True return from emitir_nfe_nova and stNFE.codstatus equal
                ' to 3 afterwards; if either fails, False is stored in stMarketPlace.sucessonfe
                ' for the caller.
                If Not emitir_nfe_nova(True) Then
                    wl_sucesso = False
                End If
                If Not stNFE.codstatus = 3 Then
                    wl_sucesso = False
                End If
                stMarketPlace.sucessonfe = wl_sucesso
                Me.Dispose()
                Exit Sub
            End If
        Else
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Requests every table the emission needs in one batch and returns True only when the server
    ''' answers with tables and the credit filter runs without an exception. Each request gives the
    ''' source table, its alias in dsNota, the columns, and an optional filter field and value;
    ''' nfe_estados, nfe_autorizados and parametros are fetched unfiltered.
    ''' </summary>
    Public Function carrega_dataset()
        Dim tbselects As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbselects, "nfe_cabec", "nfe_cabec", "*", "codigo", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "nfe_itens", "nfe_itens", "*", "cod_cabec", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "loja", "loja", "*", "codigo", stNFE.codemissor, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "nfe_cfop", "nfe_cfop", "*", "codigo", stNFE.codcfop, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "nfe_transportadora", "nfe_transportadora", "*", "codigo", stNFE.codtransportadora, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "nfe_ref", "nfe_ref", "*", "cod_cabec", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(tbselects, "nfe_estados", "nfe_estados", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(tbselects, "nfe_autorizados", "nfe_autorizados", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(tbselects, "nfe_cfopaproveitacredito", "nfe_cfopaproveitacredito", "*", "cod_cfop", stNFE.codcfop, "", 0, "codigo", "", "")
        ' Reuses nfe_cabec under the alias hora only to read the server's getdate(), giving one
        ' row tied to the current invoice.
        inserir_pedido_select(tbselects, "nfe_cabec", "hora", "getdate() as horaservidor", "codigo", stNFE.codnota, "", 0, "codigo", "", "")

        '------------------------------------------------------  Nova Reforma Tributária
        inserir_pedido_select(tbselects, "parametros", "parametros", "fase_reforma_tributaria", "", 0, "", 0, "", "", "")
        '------------------------------------------------------
        dsNota.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type D calls the loader directly; any other value goes through the web
            ' service client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsNota = carrega_lista_tabelas(wn_wregcliente, tbselects)
            Else
                Dim webNota As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webNota = criar_obj_web(0)
                dsNota = webNota.carrega_lista_tabelas(wn_wregcliente, tbselects)
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure; errors thrown during the call fall into
            ' the Catch, which also closes the waiting indicator.
            If dsNota.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            If dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count Then
                ' Credit rows from other stores are dropped so later code sees only those of the
                ' issuing store. Walking backwards keeps the remaining indexes valid, and
                ' AcceptChanges removes the rows marked as deleted so reading them later won't
                ' throw.
                For wn_conta = dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count - 1 To 0 Step -1
                    With dsNota.Tables("nfe_cfopaproveitacredito").Rows(wn_conta)
                        If .Item("cod_loja") <> stNFE.codemissor Then
                            .Delete()
                        End If
                    End With
                Next
                dsNota.Tables("nfe_cfopaproveitacredito").AcceptChanges()
            End If
            carrega_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
   
#Region "Comunicação Web Service"
#Region "Web Services"


#End Region

#End Region

End Class
