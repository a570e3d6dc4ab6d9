' Shows the occurrence links recorded for one NF-e and prints or opens the one picked in the grid.
' On load, one query brings the note header, its issuing store, the stored XML, the link rows and
' the type rows into dsTabelas, filtered by stNFE.codnota and stNFE.codemissor, so those must be
' set before the form opens. The print action uses the selected link's cod_tipo to choose a DANFE,
' event or inutilização print. New-standard notes are printed locally from XML through the ACBr
' routines. Other notes open their link with the shell. The include and correct actions open a
' dialog and then reload the data.
Imports DevExpress.XtraEditors

Public Class frmNFE_Ocorrencias
    ''' <summary>
    ''' Holds every table this form reads, looked up by name; carrega_dataset replaces it on each
    ''' load.
    ''' </summary>
    Private dsTabelas As New DataSet

    Private Sub frmNFE_Ocorrencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the user whose descricao is "VELMEREX" gets the emission-correction option.
        If stUsuario.descricao = "VELMEREX" Then
            navCorrigir.Visible = True
        Else
            navCorrigir.Visible = False
        End If

        ' When loading fails the form disposes itself at once, before row 0 of the header or store
        ' tables is read.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        ' Header and store values are both read from the first row of their tables.
        With dsTabelas.Tables("nfe_cabec").Rows(0)
            lblNota.Text = .Item("nota")
            lblSerie.Text = .Item("serie")
            lblEmissor.Text = dsTabelas.Tables("loja").Rows(0).Item("fantasia")

            ' New-standard notes are printed locally from XML, and other notes are opened through
            ' their stored link, so the caption names the action that will happen.
            If .Item("novopadrao") = True Then
                navImprimir.Caption = "Imprimir"
            Else
                navImprimir.Caption = "Download"
            End If
        End With

    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns Object, and callers test it with Not. It
    ''' describes the query as six tables of tables, columns, filters, joins, order and grouping,
    ''' and runs it. It gives True only when some table came back and the grid bindings were
    ''' refreshed; failures and exceptions show a message and give False.
    ''' </summary>
    Public Function carrega_dataset()
        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtjoin As New DataTable("join")
        Dim dtwhere As New DataTable("where")
        Dim dtorder As New DataTable("order")
        Dim dtgroup As New DataTable("group")

        tabelas_SELECT_criar(dtTabelas, dtCampos, dtjoin, dtwhere, dtorder, dtgroup)

        tabelas_SELECT_inserirtabela(dtTabelas, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(dtCampos, "nfe_cabec", "*")
        ' The header is filtered on codigo, while the XML and link tables below are filtered on
        ' cod_cabec with the same note code, so all three describe the same note.
        tabelas_SELECT_inserirwhere(dtwhere, "nfe_cabec", "codigo", "Int", stNFE.codnota, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(dtTabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(dtCampos, "loja", "*")
        tabelas_SELECT_inserirwhere(dtwhere, "loja", "codigo", "Int", stNFE.codemissor, Today, "", 0, False, "=")


        tabelas_SELECT_inserirtabela(dtTabelas, "nfe_cabecxml", "nfe_cabecxml", 0)
        tabelas_SELECT_inserircampos(dtCampos, "nfe_cabecxml", "*")
        tabelas_SELECT_inserirwhere(dtwhere, "nfe_cabecxml", "cod_cabec", "Int", stNFE.codnota, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(dtTabelas, "nfe_cabeclinks", "nfe_cabeclinks", 0)
        tabelas_SELECT_inserircampos(dtCampos, "nfe_cabeclinks", "*")
        tabelas_SELECT_inserirwhere(dtwhere, "nfe_cabeclinks", "cod_cabec", "Int", stNFE.codnota, Today, "", 0, False, "=")

        ' No filter is added here, so every type row is loaded to back the type lookup binding.
        tabelas_SELECT_inserirtabela(dtTabelas, "nfe_cabecxmltipo", "nfe_cabecxmltipo", 0)
        tabelas_SELECT_inserircampos(dtCampos, "nfe_cabecxmltipo", "*")

        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" runs the select directly. Any other value sends the same six
            ' description tables to the web service.
            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtwhere, dtjoin, dtorder, dtgroup)
            Else
                Dim wslordanor = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one from
                ' criar_obj_web(0).
                wslordanor = criar_obj_web(0)
                dsTabelas = wslordanor.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtwhere, dtjoin, dtorder, dtgroup)
            End If

            ' The wait indicator is closed on the success path here and again in the Catch block.
            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Rebinding is needed after every reload, because dsTabelas is now a different
                ' DataSet and the old bindings still point at the previous tables.
                NfecabeclinksBindingSource.DataSource = dsTabelas.Tables("nfe_cabeclinks")
                NfecabecxmltipoBindingSource.DataSource = dsTabelas.Tables("nfe_cabecxmltipo")
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' Exits unless the grid has a valid selected row.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev converts the grid selection into the row index used on nfe_cabeclinks, and
        ' the print methods receive that same index.
        Dim wn_codigotipo As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linhadev(GridView1)).Item("cod_tipo"))
        ' The header values are copied into stNFE before dispatch, because the print methods read
        ' wl_novopadrao, codemissor and the access key from there.
        With dsTabelas.Tables("nfe_cabec").Rows(0)
            stNFE.codnota = .Item("codigo")
            stNFE.codemissor = .Item("cod_emissor")
            stNFE.wc_imp_chaveacesso = .Item("chaveacesso")
            stNFE.wl_novopadrao = .Item("novopadrao")
        End With

        Dim wn_linha = wn_linhadev(GridView1)
        ' Types 1 and 5 print a DANFE, types 2, 4 and 6 print an event together with its note, and
        ' type 3 prints an inutilização. Any other code does nothing.
        Select Case wn_codigotipo
            Case 1 'Autorizado o uso da NF-e
                impressao_danfe_emissao(wn_linha)
            Case 2 'Cancelamento homologado
                impressao_evento(wn_linha)
            Case 3 'Inutilização de número homologado
                impressao_inutilizacao(wn_linha)
            Case 4 'Carta de correção condicional
                impressao_evento(wn_linha)
            Case 5 'NF-e denegada
                impressao_danfe_emissao(wn_linha)
            Case 6 'Manifestação do destinatário 
                impressao_evento(wn_linha)
        End Select

    End Sub
    ''' <summary>
    ''' For new-standard notes it packs the stored XML, the link and the access key into a one-row
    ''' table for impressao_danfe. Otherwise it opens the link. It returns True on both paths.
    ''' </summary>
    Public Function impressao_danfe_emissao(ByVal wn_linha As Integer) As Boolean
        Dim wc_link As String = CStr(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("link"))
        Dim wn_codigo As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("codigo"))

        If stNFE.wl_novopadrao Then
            Dim wc_ParametroINI As String = CStr(dsTabelas.Tables("loja").Rows(0).Item("arquivoINI"))
            ' Takes the xmlsat value from the nfe_cabecxml row whose cod_link matches this link's
            ' codigo.
            Dim wc_xml = find_dataset(dsTabelas.Tables("nfe_cabecxml"), "cod_link", "xmlsat", wn_codigo)

            Dim dtBuscarNota As New DataTable
            dtBuscarNota.Columns.Add("wc_xml", GetType(String))
            dtBuscarNota.Columns.Add("wc_link", GetType(String))
            dtBuscarNota.Columns.Add("wc_chaveacesso", GetType(String))
            dtBuscarNota.Rows.Add()
            dtBuscarNota.Rows(0).Item("wc_xml") = wc_xml
            dtBuscarNota.Rows(0).Item("wc_link") = wc_link
            dtBuscarNota.Rows(0).Item("wc_chaveacesso") = stNFE.wc_imp_chaveacesso

            If gravar_logo_danfe(dsTabelas.Tables("loja"), stNFE.codemissor) Then
                Dim NomeLogo As String = CurDir() & "\XML\L" & strzeron(stNFE.codemissor, 5) & ".JPG"
                ' Inserts the logo file path straight after "PathLogo=" in the INI text, but only
                ' when gravar_logo_danfe reports that the logo was written.
                wc_ParametroINI = wc_ParametroINI.Replace("PathLogo=", "PathLogo=" & NomeLogo)
            End If

            impressao_danfe(dtBuscarNota, wc_ParametroINI, "", True)
        Else
            Process.Start(wc_link)
        End If

        Return True
    End Function
    ''' <summary>
    ''' Downloads the link's XML into a temporary file named "IMP" plus the link code passed through
    ''' strzeron with width 10. It then prints that file through ACBr and deletes it.
    ''' </summary>
    Public Function impressao_inutilizacao(ByVal wn_linha As Integer) As Boolean
        If stNFE.wl_novopadrao Then
            Dim wc_ParametroINI As String = CStr(dsTabelas.Tables("loja").Rows(0).Item("arquivoINI"))

            Dim wn_codigo As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("codigo"))
            Dim wc_nomearquivoprovisorio_envio As String = "IMP" & strzeron(wn_codigo, 10)
            Dim wc_link As String = ""
            wc_link = gerar_arquivo_xml(wn_linha, wc_nomearquivoprovisorio_envio)
            ' An empty path means the XML could not be saved. gerar_arquivo_xml has already shown
            ' the error.
            If wc_link = "" Then
                Return False
            End If

            If gravar_logo_danfe(dsTabelas.Tables("loja"), stNFE.codemissor) Then
                Dim NomeLogo As String = CurDir() & "\XML\L" & strzeron(stNFE.codemissor, 5) & ".JPG"
                wc_ParametroINI = wc_ParametroINI.Replace("PathLogo=", "PathLogo=" & NomeLogo)
            End If

            If ACBr_Inicializar("on", wc_ParametroINI, 55, True, "") Then
                ACBr_Funcoes.ACBr_ImprimirInutilizacao(wc_link)
            End If
            ' Finalizar runs whether or not initialization succeeded.
            ACBr_Funcoes.ACBr_Finalizar("on", False)

            deletar_Arquivo_xml_provisorio(wc_nomearquivoprovisorio_envio)
        Else
            Dim wc_link As String = CStr(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("link"))
            Process.Start(wc_link)
        End If

        Return True
    End Function
    ''' <summary>
    ''' An event print needs two files, the event XML and the XML of the note it refers to, and each
    ''' gets its own temporary name built from its own link code.
    ''' </summary>
    Public Function impressao_evento(ByVal wn_linha As Integer) As Boolean
        If stNFE.wl_novopadrao Then
            Dim wc_ParametroINI As String = CStr(dsTabelas.Tables("loja").Rows(0).Item("arquivoINI"))
            Dim wn_codigo As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("codigo"))
            Dim wc_nomearquivoprovisorio_envio As String = "IMP" & strzeron(wn_codigo, 10)
            Dim wc_nomearquivoprovisorio_nota As String

            ' The note is taken from the link rows themselves. Without an emission row (type 1)
            ' the event cannot be printed.
            Dim wn_linhanota As Integer = procurar_linha_nfe()
            If wn_linhanota = -1 Then
                mensagem("Atenção!", "Não foi possível localizar a NF-e relacionada ao evento.")
                Return False
            Else
                Dim wn_codigo_nota As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linhanota).Item("codigo"))
                wc_nomearquivoprovisorio_nota = "IMP" & strzeron(wn_codigo_nota, 10)
            End If

            Dim wc_link As String = ""
            wc_link = gerar_arquivo_xml(wn_linha, wc_nomearquivoprovisorio_envio)
            If wc_link = "" Then
                Return False
            End If
            Dim wc_link_nota As String = ""
            wc_link_nota = gerar_arquivo_xml(wn_linhanota, wc_nomearquivoprovisorio_nota)
            If wc_link_nota = "" Then
                Return False
            End If

            If gravar_logo_danfe(dsTabelas.Tables("loja"), stNFE.codemissor) Then
                Dim NomeLogo As String = CurDir() & "\XML\L" & strzeron(stNFE.codemissor, 5) & ".JPG"
                wc_ParametroINI = wc_ParametroINI.Replace("PathLogo=", "PathLogo=" & NomeLogo)
            End If

            If ACBr_Inicializar("on", wc_ParametroINI, 55, True, "") Then
                ACBr_Funcoes.ACBr_ImprimirEvento(wc_link_nota, wc_link)
            End If
            ACBr_Funcoes.ACBr_Finalizar("on", False)

            ' Both temporary files are removed after printing.
            deletar_Arquivo_xml_provisorio(wc_nomearquivoprovisorio_nota)
            deletar_Arquivo_xml_provisorio(wc_nomearquivoprovisorio_envio)
        Else
            Dim wc_link As String = CStr(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("link"))
            Process.Start(wc_link)
        End If

        Return True
    End Function
    ''' <summary>
    ''' Scans the link rows in order and returns the index of the first row with cod_tipo 1, or -1
    ''' when none has it.
    ''' </summary>
    Public Function procurar_linha_nfe() As Integer
        Dim wn_linhanota As Integer = -1
        For i As Integer = 0 To dsTabelas.Tables("nfe_cabeclinks").Rows.Count - 1
            With dsTabelas.Tables("nfe_cabeclinks").Rows(i)
                If .Item("cod_tipo") = 1 Then
                    wn_linhanota = i
                    Exit For
                End If
            End With
        Next
        Return wn_linhanota

    End Function
    ''' <summary>
    ''' Reads the XML from the row's link, saves it under CurDir()\XML with the given name, and
    ''' returns the full path ending in ".xml". On a save failure it returns "" after showing an
    ''' error.
    ''' </summary>
    Public Function gerar_arquivo_xml(ByVal wn_linha As Integer, ByVal wc_nomearquivoprovisorio As String) As String
        Dim wc_link As String = ""
        Dim wc_xml As String = ""
        If wc_xml = "" Then
            wc_xml = NFeRotinas.LerXmlDaInternet(CStr(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linha).Item("link")))
        End If

        If Not salvar_arquivo_xml(wc_xml, CurDir() & "\XML\", wc_nomearquivoprovisorio) Then
            erro_comum("Não foi possível salvar o XML na pasta " & CurDir() & "\XML\")
            Return ""
        End If

        wc_link = CurDir() & "\XML\" & wc_nomearquivoprovisorio & ".xml"

        Return wc_link
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The include action clears the correction flag. The correct action sets it to True before
        ' opening the same dialog.
        stNFE.wl_correcao_ocorrencia = False
        frnNFE_OcorrenciasIncluir.ShowDialog()
        ' Reloads after the dialog closes so the grid shows any new occurrence. A failed reload
        ' closes the form.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
    End Sub
    Private Sub navCorrigir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCorrigir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim wn_codigotipo As Integer = CInt(dsTabelas.Tables("nfe_cabeclinks").Rows(wn_linhadev(GridView1)).Item("cod_tipo"))
        ' Correction is offered only on emission rows (type 1).
        If Not wn_codigotipo = 1 Then
            mensagem("Atenção!", "Opção disponível apenas para EMISSÃO.")
            Exit Sub
        End If

        stNFE.wl_correcao_ocorrencia = True
        frnNFE_OcorrenciasIncluir.ShowDialog()
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form by disposing it. The same call is used when loading fails.
        Me.Dispose()
    End Sub
End Class
