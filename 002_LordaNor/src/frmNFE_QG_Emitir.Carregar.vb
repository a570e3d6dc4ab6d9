' Builds and submits an electronic invoice (NF-e) entirely from the form's Load handler, with no
' user step between opening and closing. Load clears the previous PDF and tag state and sets which
' buttons and frames show for the emission type in stNFE.tipoemissao. It then calls
' carrega_dataset to fetch the invoice, store, CFOP and related tables into dsNota. After a status
' check and setting the environment and interstate flag, it calls emitir_nfe_nova and writes the
' outcome to stMarketPlace.sucessonfe. Every path through Load ends by disposing the form.
Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNFE_QG_Emitir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wc_base64PDF = ""
        stNFE.wc_base64PDF = ""
        stNFE.TAG_Velmerex = ""
        wl_interestadualnaocontribuinte = False    'S-29.07
        wn_totalAproveitaCredito = 0 'S-31.07

        ' The TAG button shows only for the VELMEREX user, and never for marketplace invoices.
        If stUsuario.descricao = "VELMEREX" Then
            If stNFE.notamarketplace Then
                cmdTAGVelmerex.Visible = False
            Else
                cmdTAGVelmerex.Visible = True
            End If
        Else
            cmdTAGVelmerex.Visible = False
        End If


        ' Only "N", "NL", "C" and "CCe" change these controls; any other value leaves the designer
        ' visibility, and "C" and "CCe" do not touch cmdXML.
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
                ' The next correction sequence is the stored cce_seq of the panel's selected grid
                ' row plus one, so a row with cce_seq 2 gives 3.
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

        ' Numbers from 10000000 up hide both frames, while 9999999 keeps them; nothing in this
        ' handler makes them visible again.
        If stMarketPlace.nfe_auto_nota >= 10000000 Then
            fraNumeroNota.Visible = False
            fraSerieNota.Visible = False
        End If

        Dim Condicao As Boolean
        Condicao = True
        ' Later steps read Rows(0) of nfe_cabec, loja, nfe_cfop and hora, so a failed load must
        ' stop before reaching them.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Condicao = True
        If stNFE.tipoemissao = "NL" Then
            If Not stNFE.notamarketplace Then
                ' Only non-marketplace "NL" notes need cod_status 2; when this check fails no
                ' emission runs and stMarketPlace.sucessonfe is left unchanged.
                If dsNota.Tables("nfe_cabec").Rows(0).Item("cod_status") <> 2 Then
                    mensagem("Atenção!", "Apenas Notas Fiscais com Status de PRONTA podem ser emitidas.")
                    Condicao = False
                End If
            End If
        End If

        If Condicao Then

            ' Emission time is taken from the server clock row loaded as "hora", not from the
            ' local machine.
            wd_datahoraemissao = dsNota.Tables("hora").Rows(0).Item("horaservidor")

            ' A store flagged for homologation sends ambiente "2"; any other store sends "1".
            If dsNota.Tables("loja").Rows(0).Item("homologacao") = True Then
                wc_ambiente = "2"
            Else
                wc_ambiente = "1"
            End If

            'Verifica se é simei ou simplificado
            If dsNota.Tables("loja").Rows(0).Item("cod_regime") = 3 _
            Or dsNota.Tables("loja").Rows(0).Item("cod_regime") = 2 Then  'REGIME TRIBUTÁRIO 2 = "Simples Nacional – excesso de sublimite" 'S-29.07

                'Verifica se teve cálculo do diferencial de alíquota
                If dsNota.Tables("loja").Rows(0).Item("estado") <> dsNota.Tables("nfe_cabec").Rows(0).Item("d_estado") Then
                    ' The flag is set only when all four conditions hold: regime 2 or 3, store
                    ' state differs from the destination state, d_codpessoa is 1, and the CFOP's
                    ' optBaseNormalICMS is 1.
                    If dsNota.Tables("nfe_cabec").Rows(0).Item("d_codpessoa") = 1 Then   'consumidor final
                        If dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS") = 1 Then
                            wl_interestadualnaocontribuinte = True
                        End If
                    End If
                End If

            End If

            Dim wl_sucessonfe As Boolean
            wl_sucessonfe = True

            ' Success needs both a True return and codstatus 3 afterwards; a True return that
            ' leaves codstatus at 2 still counts as failure.
            If Not emitir_nfe_nova(True) Then
                wl_sucessonfe = False
            Else
                If stNFE.codstatus <> 3 Then
                    wl_sucessonfe = False
                End If
            End If

            ' The result goes back to the caller through the shared stMarketPlace structure, since
            ' the form disposes itself right after.
            stMarketPlace.sucessonfe = wl_sucessonfe

            Me.Dispose()
        Else
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Queues one select request per table, runs them all in a single call, either directly or
    ''' through the web service, and returns True only when tables came back and the credit table
    ''' was filtered without error.
    ''' </summary>
    Public Function carrega_dataset()

        Dim wc_Dados As New dsApoio.TabelasSelectDataTable

        ' Arguments give the source table, the name of the resulting table in dsNota, the columns,
        ' the filter field and value, and an ordering field.
        inserir_pedido_select(wc_Dados, "nfe_cabec", "nfe_cabec", "*", "codigo", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "nfe_itens", "nfe_itens", "*", "cod_cabec", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "loja", "loja", "*", "codigo", stNFE.codemissor, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "nfe_cfop", "nfe_cfop", "*", "codigo", stNFE.codcfop, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "nfe_transportadora", "nfe_transportadora", "*", "codigo", stNFE.codtransportadora, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "nfe_ref", "nfe_ref", "*", "cod_cabec", stNFE.codnota, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_Dados, "nfe_estados", "nfe_estados", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(wc_Dados, "nfe_autorizados", "nfe_autorizados", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(wc_Dados, "nfe_cfopaproveitacredito", "nfe_cfopaproveitacredito", "*", "cod_cfop", stNFE.codcfop, "", 0, "codigo", "", "")
        ' Reads nfe_cabec only to get one row carrying getdate(), exposed as table "hora".
        inserir_pedido_select(wc_Dados, "nfe_cabec", "hora", "getdate() as horaservidor", "codigo", stNFE.codnota, "", 0, "codigo", "", "")         'ARQ RETORNO DA SEFAZ PUXE A DATA QUE ESTA NO COMPUTADOR.'
        inserir_pedido_select(wc_Dados, "parametros", "parametros", "fase_reforma_tributaria", "", 0, "", 0, "", "", "")


        ' Old tables are cleared so nothing from a previous load survives if the new load throws.
        dsNota.Tables.Clear()
        Try
            exibir_aguardando()
            ' "D" access loads directly; any other value goes through the web service client
            ' returned by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsNota = carrega_lista_tabelas(wn_wregcliente, wc_Dados)
            Else
                Dim myService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myService = criar_obj_web(0)
                dsNota = myService.carrega_lista_tabelas(wn_wregcliente, wc_Dados)
            End If
            fechar_aguardando()
            ' An empty result means the server returned no tables at all.
            If dsNota.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count <> 0 Then
                ' Walking from the last row down keeps the indexes of rows not yet visited stable;
                ' rows of other stores are marked deleted, and AcceptChanges then removes them so
                ' later reads never touch a deleted row.
                For i As Integer = dsNota.Tables("nfe_cfopaproveitacredito").Rows.Count - 1 To 0 Step -1
                    With dsNota.Tables("nfe_cfopaproveitacredito").Rows(i)
                        If .Item("cod_loja") <> stNFE.codemissor Then
                            .Delete()
                        End If
                    End With
                Next
                dsNota.Tables("nfe_cfopaproveitacredito").AcceptChanges()
            End If

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, since the exception may skip the call above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

End Class
