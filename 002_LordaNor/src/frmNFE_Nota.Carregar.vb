' Loads the NF-e note form's data and prepares it for a new or an existing note. On Load,
' procedencia "N" calls carrega_dataset, which fetches the note dataset, either starts a new
' header or reads the transporter of an existing one, and binds the tables to the form. For an "I"
' operation, Load then checks the CFOP's tax setup for the store's regime and sets
' wl_semaliquotaicms. retorna_infcomplementares_padrao builds the default additional-information
' text from the CFOP's observation fields. wl_primeira is True only while Load runs.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Partial Public Class frmNFE_Nota
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNFE_Nota_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Grid layout is restored before any data is loaded.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        wl_primeira = True

        Select Case stNFE.procedencia
            Case "N"
                ' A failed load disposes the form and returns at once, so the regime checks below
                ' are skipped.
                If Not carrega_dataset() Then Me.Dispose() : Return
            ' No data is loaded in this branch.
            Case "T" ' Transferencia de estoque entre lojas

        End Select


        ' The flag starts False and only the base options checked below can set it.
        wl_semaliquotaicms = False

        If stNFE.operacao = "I" Then

            ' Only row 0 of loja and nfe_cfop is read; the regime picks which CFOP column set
            ' applies (N_, S_ or Sub_ prefixes). A regime other than 1, 2 or 3 matches no case, so
            ' no check runs and the flag stays False.
            Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
                Case 3 'normal
                    ' An empty CST for the active regime counts as an unconfigured CFOP, so the
                    ' user is warned and the form is disposed.
                    If Trim(dsNota.Tables("nfe_cfop").Rows(0).Item("N_icms_cst")) = "" Then
                        Rotinas.mensagem("Atenção!", "CFOP não foi configurada.")
                        Me.Dispose()
                    End If

                    ' Base options 2 and 3 both mark the note as having no ICMS rate; any other
                    ' value leaves the flag False.
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS") = 2 Or
                       dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseNormalICMS") = 3 Then
                        wl_semaliquotaicms = True
                    End If

                Case 1 'simples
                    If Trim(dsNota.Tables("nfe_cfop").Rows(0).Item("S_icms_cst")) = "" Then
                        Rotinas.mensagem("Atenção!", "CFOP não foi configurada.")
                        Me.Dispose()
                    End If
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSimplesICMS") = 2 Or
                       dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSimplesICMS") = 3 Then
                        wl_semaliquotaicms = True
                    End If

                Case 2 'substituicao
                    If Trim(dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_icms_cst")) = "" Then
                        Rotinas.mensagem("Atenção!", "CFOP não foi configurada.")
                        Me.Dispose()
                    End If
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSubICMS") = 2 Or
                       dsNota.Tables("nfe_cfop").Rows(0).Item("optBaseSubICMS") = 3 Then
                        wl_semaliquotaicms = True
                    End If
            End Select
        End If

        ' Cleared once loading and checks are done.
        wl_primeira = False

    End Sub
    ''' <summary>
    ''' Returns True once the dataset is loaded, the header is prepared and the form is bound;
    ''' returns False after showing an error when the service returns no tables or anything throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        ' If the call below throws, dsNota stays with no tables.
        dsNota.Tables.Clear()

        Try
            ' The wait indicator is closed on both the success path and the Catch path.
            Rotinas.exibir_aguardando()

            ' Access type "D" uses WebServiceLocal; any other value uses a SOAP client. Both
            ' receive the same four arguments: client, emitter, CFOP and note number.
            If wc_tipoacesso = "D" Then
                dsNota = WebServiceLocal.dsNFE_carreganota(wn_wregcliente, stNFE.codemissor, stNFE.codcfop, stNFE.codnota)
            Else
                Dim _vws_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one this call returns.
                _vws_retaguarda = Rotinas.criar_obj_web(0)
                dsNota = _vws_retaguarda.dsNFE_carreganota(wn_wregcliente, stNFE.codemissor, stNFE.codcfop, stNFE.codnota)
            End If

            Rotinas.fechar_aguardando()

            ' Zero tables is treated as a failed query rather than an empty note.
            If dsNota.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' acerta formulario no modo I-Inclusao X-Geranota em espera
            If stNFE.operacao = "I" Or stNFE.operacao = "X" Then

                ' Rows(0) below is this new row only when nfe_cabec arrives with no rows.
                dsNota.Tables("nfe_cabec").Rows.Add()

                With dsNota.Tables("nfe_cabec").Rows(0)

                    .Item("cod_emissor") = stNFE.codemissor

                    If stNFE.operacao = "X" Then
                        .Item("nota") = 10000000
                    Else
                        ' A new note takes the store's last number plus one, e.g. ultimanota 1520
                        ' gives nota 1521.
                        .Item("nota") = dsNota.Tables("loja").Rows(0).Item("ultimanota") + 1
                    End If

                    .Item("serie") = dsNota.Tables("loja").Rows(0).Item("serie")

                    .Item("natop") = dsNota.Tables("nfe_cfop").Rows(0).Item("natureza")
                    .Item("cod_cfop") = stNFE.codcfop
                    .Item("cod_status") = 2 ' em aberto
                    .Item("dtemissao") = Today

                    .Item("d_codpessoa") = 2 ' varejo

                    ' Customer fields start as empty strings and the city code as 0 instead of
                    ' DBNull.
                    .Item("d_cnpj") = ""
                    .Item("d_cpf") = ""
                    .Item("d_rg") = ""
                    .Item("d_ie") = ""
                    .Item("d_complemento") = ""
                    .Item("d_cidadeibge") = 0
                    .Item("d_email") = ""
                    .Item("d_fone") = ""

                    ' The regime is cast to Integer so it matches the Select Case values in
                    ' retorna_infcomplementares_padrao.
                    .Item("infCpl") = retorna_infcomplementares_padrao(CType(dsNota.Tables("loja").Rows(0).Item("cod_regime"), Integer))

                    .Item("qtdvolumes") = 1
                    .Item("cod_frete") = 9 'sem ocorrencia de frete
                    .Item("tot_frete") = 0
                    .Item("especie") = "CAIXAS"
                    .Item("pesoL") = 0
                    .Item("pesoB") = 0
                    .Item("voutras") = 0

                    stNFE.codtransportadora = 0
                    lblTransportadora.Text = ""

                End With

                ' BarButtonItem2 is hidden for held notes and shown for new ones.
                If stNFE.operacao = "X" Then
                    BarButtonItem2.Visibility = BarItemVisibility.Never
                Else
                    BarButtonItem2.Visibility = BarItemVisibility.Always
                End If

                ' The third tab is disabled while the note is new and enabled when an existing
                ' note is opened.
                XtraTabPage3.Enabled = False

            Else
                With dsNota.Tables("nfe_cabec").Rows(0)

                    ' An existing note without a transporter gets 0 and a blank label; otherwise
                    ' the label shows razaonfe from row 0 of nfe_transportadora.
                    If IsDBNull(.Item("cod_transportadora")) Then
                        stNFE.codtransportadora = 0
                        lblTransportadora.Text = ""
                    Else
                        stNFE.codtransportadora = .Item("cod_transportadora")
                        lblTransportadora.Text = dsNota.Tables("nfe_transportadora").Rows(0).Item("razaonfe")
                    End If

                End With

                ' BarButtonItem2 is shown only for notes numbered 10000000 or above, the range
                ' given to held notes.
                If dsNota.Tables("nfe_cabec").Rows(0).Item("nota") >= 10000000 Then
                    BarButtonItem2.Visibility = BarItemVisibility.Always
                Else
                    BarButtonItem2.Visibility = BarItemVisibility.Never
                End If

                XtraTabPage3.Enabled = True

            End If

            ' acerta frames
            acerta_frame_pessoa()

            ' carrega data source objeto
            LojaBindingSource.DataSource = dsNota.Tables("loja")
            ' The binding sources are set after the header row is seeded or read, so bound
            ' controls show the prepared values.
            NfecfopBindingSource.DataSource = dsNota.Tables("nfe_cfop")
            NfecabecBindingSource.DataSource = dsNota.Tables("nfe_cabec")
            AestadoBindingSource.DataSource = dsNota.Tables("a_estado")
            NfefreteBindingSource.DataSource = dsNota.Tables("nfe_frete")
            NferefBindingSource.DataSource = dsNota.Tables("nfe_ref")

            ' carrega grids
            transfere_itens_editar()

            ' Row 0 of parametros supplies the item-description setting kept in
            ' wn_DescricaoItemNFE.
            wn_DescricaoItemNFE = dsNota.Tables("parametros").Rows(0).Item("DescricaoItemNFE")

            Return True

        Catch ex As Exception
            ' A missing table or row also lands here, so the indicator is closed and False makes
            ' Load dispose the form.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Joins the non-empty trimmed observations 1 to 4 of the given regime with CRLF in order.
    ''' Example: obs1simples "A", obs2simples "  ", obs3simples "B" and an empty obs4simples give
    ''' "A" + CRLF + "B". A regime other than 1, 2 or 3 returns an empty string.
    ''' </summary>
    Public Function retorna_infcomplementares_padrao(wn_regime As Integer) As String
        Dim wc_informacao As String = ""

        With dsNota.Tables("nfe_cfop").Rows(0)
            Select Case wn_regime
                Case 3
                    If Trim(.Item("obs1normal")) <> "" Then
                        ' The first non-empty observation starts the text with no leading line
                        ' break; later ones are appended after a CRLF.
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs1normal"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs1normal"))
                        End If
                    End If
                    If Trim(.Item("obs2normal")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs2normal"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs2normal"))
                        End If
                    End If
                    If Trim(.Item("obs3normal")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs3normal"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs3normal"))
                        End If
                    End If
                    If Trim(.Item("obs4normal")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs4normal"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs4normal"))
                        End If
                    End If
                Case 1
                    If Trim(.Item("obs1simples")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs1simples"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs1simples"))
                        End If
                    End If
                    If Trim(.Item("obs2simples")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs2simples"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs2simples"))
                        End If
                    End If
                    If Trim(.Item("obs3simples")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs3simples"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs3simples"))
                        End If
                    End If
                    If Trim(.Item("obs4simples")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs4simples"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs4simples"))
                        End If
                    End If
                Case 2
                    If Trim(.Item("obs1sub")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs1sub"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs1sub"))
                        End If
                    End If
                    If Trim(.Item("obs2sub")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs2sub"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs2sub"))
                        End If
                    End If
                    If Trim(.Item("obs3sub")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs3sub"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs3sub"))
                        End If
                    End If
                    If Trim(.Item("obs4sub")) <> "" Then
                        If wc_informacao = "" Then
                            wc_informacao = Trim(.Item("obs4sub"))
                        Else
                            wc_informacao = wc_informacao + ControlChars.CrLf + Trim(.Item("obs4sub"))
                        End If
                    End If

            End Select
        End With

        ' The final Trim removes any leading or trailing whitespace from the joined text.
        retorna_infcomplementares_padrao = Trim(wc_informacao)

    End Function


End Class
