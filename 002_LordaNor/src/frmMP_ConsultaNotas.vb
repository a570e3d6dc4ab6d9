' Form for querying issued invoices over an emission period, optionally narrowed to one issuing
' store and one CFOP, and for exporting the results. On load it restores the grid layouts,
' defaults the filters to the current month, and fetches the store, CFOP and per-state ICMS
' tables, either directly when wc_tipoacesso is "D" or through the web service client otherwise;
' if that fails the form disposes itself. Filtering replaces the shared dataset ds, then enriches
' its "notas" rows with rates and amounts from tbICMS before binding them to the grid. The nav-bar
' actions read the same "notas" and "emissores" tables to open a DANFE, print, or write XML and
' PDF files, so filtrar_notas must have run first.
Partial Public Class frmMP_ConsultaNotas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMP_ConsultaNotas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each grid keeps its own saved layout: the first under the form name and the second under
        ' the form name plus "2". The save and delete buttons use the same two keys.
        carregar_layout_grid(GridView1, Me.Name)
        carregar_layout_grid(GridView2, Me.Name & "2")

        ' The radio handlers enable a lookup only when its radio is 1, so starting at 2 leaves
        ' both lookups disabled and makes filtrar_notas send 0 for both filters.
        radioEmissor.EditValue = 2
        LookUpEdit2.Enabled = False

        radioCFOP.EditValue = 2
        LookUpEdit1.Enabled = False

        ' The default period runs from primeiro_dia(Today) to ultimo_dia(Today).
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)

        ' Loading runs inside Load, so a failure disposes the form before the user can work with
        ' it.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        tbCFOP.Rows.Clear()
        tbICMS.Rows.Clear()
        Try
            exibir_aguardando()
            ' Both branches request the same three tables for register wn_wregcliente; only the
            ' transport differs.
            If wc_tipoacesso = "D" Then
                tbLojas = carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbCFOP = carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                tbICMS = carrega_cadastro_padrao(wn_wregcliente, "nfe_estados", "codigo")
            Else
                Dim obWeb As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obWeb = criar_obj_web(0)

                tbLojas = obWeb.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbCFOP = obWeb.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                tbICMS = obWeb.carrega_cadastro_padrao(wn_wregcliente, "nfe_estados", "codigo")
            End If
            ' The wait indicator is closed before validation and again in Catch, so it is closed
            ' whether loading succeeds or throws.
            fechar_aguardando()
            ' Every table must have rows. tbICMS feeds the tax columns later, and row 0 of the
            ' other two preselects the lookups below.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbCFOP) Or tb_Vazia(tbICMS) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            Else
                LojaBindingSource.DataSource = tbLojas
                NfecfopBindingSource.DataSource = tbCFOP

                ' The lookups are preselected with the first code, so switching a radio to 1 never
                ' leaves a lookup empty.
                LookUpEdit2.EditValue = tbLojas.Rows.Item(0).Item("codigo")
                LookUpEdit1.EditValue = tbCFOP.Rows.Item(0).Item("codigo")
                carrega_dataset = True
            End If
        Catch ex As System.Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    Private Sub radioEmissor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEmissor.SelectedIndexChanged
        If radioEmissor.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub
    Private Sub radioCFOP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioCFOP.SelectedIndexChanged
        If radioCFOP.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        filtrar_notas()
    End Sub
    ''' <summary>
    ''' Collects the period and the optional filters, loads ds by the same direct-or-web rule as
    ''' carrega_dataset, and binds "notas" to the grid. It returns False after showing the error
    ''' when anything throws.
    ''' </summary>
    Function filtrar_notas() As Boolean
        Dim wd_emissao1 As Date = dtEmissao1.DateTime
        Dim wd_emissao2 As Date = dtEmissao2.DateTime


        'EMISSOR
        Dim wn_emissor As Integer = 0
        ' An inactive filter is sent as 0 in place of a code.
        If radioEmissor.EditValue = 1 Then
            wn_emissor = LookUpEdit2.EditValue
        End If

        Dim wn_cfop As Integer = 0
        If radioCFOP.EditValue = 1 Then
            wn_cfop = LookUpEdit1.EditValue
        End If

        ds.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = frmMP_CarregarNotasEmitidas(wn_wregcliente, wd_emissao1, wd_emissao2, wn_emissor, wn_cfop)
            Else
                Dim obWeb As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obWeb = criar_obj_web(0)
                ds = obWeb.frmMP_CarregarNotasEmitidas(wn_wregcliente, wd_emissao1, wd_emissao2, wn_emissor, wn_cfop)
            End If
            ' Tax columns are filled before binding, so the grid shows the computed values. A
            ' missing "notas" table throws here and is reported by the Catch.
            preencher_impostos()
            fechar_aguardando()
            NfecabecBindingSource.DataSource = ds.Tables("notas")
            filtrar_notas = True
        Catch ex As System.Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            filtrar_notas = False
        End Try
    End Function
    ''' <summary>
    ''' For each note, copies d_cnpj into d_cpf when d_codpessoa is 2, so one column carries the
    ''' document number, and then fills the tax columns for that row.
    ''' </summary>
    Function preencher_impostos() As Boolean
        Dim wi As Integer

        For wi = 0 To ds.Tables("notas").Rows.Count - 1
            With ds.Tables("notas").Rows(wi)
                'Alimentar o CNPJ
                If .Item("d_codpessoa") = 2 Then
                    .Item("d_cpf") = .Item("d_cnpj")
                End If
                completar_aliquoas(wi)
            End With
        Next

        preencher_impostos = True
    End Function
    Function completar_aliquoas(ByVal wn_linha As Integer) As Boolean

        Dim wi As Integer
        ' The note's state is matched against the "sigla" column of tbICMS. A row whose state has
        ' no match keeps its tax columns as loaded.
        Dim wc_estado As String = ds.Tables("notas").Rows.Item(wn_linha).Item("d_estado")
        Dim wn_aliq1, wn_aliqfcp As Double
        Dim wn_totalnota As Double = ds.Tables("notas").Rows.Item(wn_linha).Item("tot_nota")

        For wi = 0 To tbICMS.Rows.Count - 1
            With tbICMS.Rows(wi)
                If .Item("sigla") = wc_estado Then
                    ds.Tables("notas").Rows(wn_linha).Item("ainterna") = .Item("icmslocal")
                    ds.Tables("notas").Rows(wn_linha).Item("ainterestadual") = .Item("icmsinter")

                    ' Example: icmslocal 18 and icmsinter 12 give adif 6. With fcp 2 on a tot_nota
                    ' of 1000, valorfcp is 20.00, valorinterfcp is 60.00 and valordif is 80.00.
                    wn_aliq1 = .Item("icmslocal") - .Item("icmsinter")
                    ds.Tables("notas").Rows(wn_linha).Item("adif") = wn_aliq1

                    wn_aliqfcp = .Item("fcp")

                    'O valor vai ser preenchido uma coluna
                    ds.Tables("notas").Rows(wn_linha).Item("valorfcp") = Math.Round(wn_totalnota * wn_aliqfcp / 100, 2)

                    ' Despite its name, valorinterfcp is computed from the rate difference
                    ' wn_aliq1, and valordif adds it to the FCP amount.
                    ds.Tables("notas").Rows(wn_linha).Item("valorinterfcp") = Math.Round(wn_totalnota * wn_aliq1 / 100, 2)
                    ds.Tables("notas").Rows(wn_linha).Item("valordif") = ds.Tables("notas").Rows(wn_linha).Item("valorinterfcp") + ds.Tables("notas").Rows(wn_linha).Item("valorfcp")
                End If
            End With
        Next
        completar_aliquoas = True
    End Function

    Private Sub navDanfe_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDanfe.LinkClicked
        ' The row index comes from wn_linhadev(GridView2) and is used directly on ds "notas". The
        ' note keys are placed in stNFE before the DANFE dialog opens modally.
        If Not linha_valida(GridView2) Then Exit Sub
        With ds.Tables("notas").Rows(wn_linhadev(GridView2))
            stNFE.codnota = .Item("codigo")
            stNFE.codemissor = .Item("cod_emissor")
            stNFE.wc_imp_chaveacesso = .Item("chaveacesso")
            stNFE.wl_novopadrao = .Item("novopadrao")
        End With

        frmNFE_Danfe.ShowDialog()
    End Sub
    Private Sub navExportar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExportar.LinkClicked
        GridView2.ShowPrintPreview()
    End Sub
    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title shows the filter period in short-date format "d".
        botao_imprimir(GridControl2, GridView2, "Relatório Contábil - Período: " & Format(dtEmissao1.DateTime, "d") & " até " & Format(dtEmissao2.DateTime, "d"), True)
    End Sub
    ''' <summary>
    ''' Builds DANFE output per issuer in "emissores". For each issuer it gathers notes with
    ''' novopadrao True, the issuer's cod_emissor and a non-blank xmlsat or link, then calls
    ''' impressao_danfe with that issuer's arquivoINI text. Issuers with no such notes are skipped.
    ''' </summary>
    Private Sub navPDF_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim wi, wj As Integer
        If ds.Tables("notas").Rows.Count = 0 Then Exit Sub
        'Perguntar qual arquivo
        Dim wc_nomearquivo As String = ""
        With FolderBrowserDialog1
            .Description = "Selecione uma Pasta para Gravação"
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The trailing backslash lets file names be appended directly to the folder path.
                wc_nomearquivo = .SelectedPath & "\"
            Else
                Exit Sub
            End If
        End With
        If Not confirma("Download", "Confirma download de todos os PDFs ?") Then Exit Sub
        'Gerar IniDanfe
        'Imprimir Todos
        Dim tbXML As New DataTable
        tbXML.Columns.Add("wc_xml", GetType(String))
        tbXML.Columns.Add("wc_link", GetType(String))
        tbXML.Columns.Add("wc_chaveacesso", GetType(String))

        Dim wc_ini As String = ""
        'GERANDO IMPRESSAO POR EMISSOR
        For wj = 0 To ds.Tables("emissores").Rows.Count - 1
            ' tbXML is reused for every issuer, so it is cleared before each pass.
            tbXML.Rows.Clear()
            'Carrega Dados do IniDanfe
            For wi = 0 To ds.Tables("notas").Rows.Count - 1
                With ds.Tables("notas").Rows(wi)
                    If .Item("novopadrao") = True Then
                        If .Item("cod_emissor") = ds.Tables("emissores").Rows(wj).Item("codigo") Then
                            If Trim(.Item("xmlsat")) <> "" Or Trim(.Item("link")) <> "" Then
                                tbXML.Rows.Add()
                                tbXML.Rows(tbXML.Rows.Count - 1).Item("wc_xml") = .Item("xmlsat")
                                tbXML.Rows(tbXML.Rows.Count - 1).Item("wc_link") = .Item("link")
                                tbXML.Rows(tbXML.Rows.Count - 1).Item("wc_chaveacesso") = .Item("chaveacesso")
                            End If
                        End If
                    End If


                End With
            Next
            If tbXML.Rows.Count <> 0 Then
                wc_ini = ds.Tables("emissores").Rows(wj).Item("arquivoINI")

                'Gravando Logo
                If gravar_logo_danfe(ds.Tables("emissores"), ds.Tables("emissores").Rows(wj).Item("codigo")) Then
                    ' When the logo is written, its path is built from the current directory,
                    ' "\XML\L", the code via strzeron(…, 5) and ".JPG". It is inserted after the
                    ' "PathLogo=" key of the INI text.
                    Dim wc_logo As String = CurDir() & "\XML\L" & strzeron(ds.Tables("emissores").Rows(wj).Item("codigo"), 5) & ".JPG"
                    wc_ini = wc_ini.Replace("PathLogo=", "PathLogo=" & wc_logo)
                End If

                'Grava DadosEmitente
                impressao_danfe(tbXML, wc_ini, wc_nomearquivo, False)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes one XML file per note that has novopadrao True and a non-blank xmlsat or link. The
    ''' stored xmlsat is preferred; only when it is blank is the XML read from the link through
    ''' LerXmlDaInternet.
    ''' </summary>
    Private Sub navXML_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navXML.LinkClicked
        Dim wi As Integer
        If ds.Tables("notas").Rows.Count = 0 Then Exit Sub
        'Perguntar qual arquivo
        Dim wc_nomearquivo As String = ""
        With FolderBrowserDialog1
            .Description = "Selecione uma Pasta para Gravação"
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                wc_nomearquivo = .SelectedPath & "\"
            Else
                Exit Sub
            End If
        End With
        If Not confirma("Download", "Confirma download de todos os XMLs ?") Then Exit Sub
        Dim wc_xml As String = ""


        For wi = 0 To ds.Tables("notas").Rows.Count - 1
            With ds.Tables("notas").Rows(wi)
                If .Item("novopadrao") = True Then
                    If Trim(.Item("xmlsat")) <> "" Or Trim(.Item("link")) <> "" Then
                        wc_xml = Trim(.Item("xmlsat"))
                        If wc_xml = "" Then
                            wc_xml = LerXmlDaInternet(.Item("link"))
                        End If
                        salvar_arquivo_xml(wc_xml, wc_nomearquivo, .Item("chaveacesso"))
                    End If
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' Writes the XML to the folder as "&lt;chaveacesso&gt;.xml", replacing any existing file of
    ''' that name. Any exception makes it return False instead of propagating.
    ''' </summary>
    Function salvar_arquivo_xml(ByVal wc_xml As String, ByVal wc_pasta As String, ByVal wc_chaveacesso As String) As Boolean
        Dim wc_arquivo As String = ""
        Dim wl As Boolean = True
        Try
            wc_arquivo = wc_pasta & wc_chaveacesso & ".xml"
            Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(wc_arquivo)
                sw.Write(wc_xml)
                sw.Close()
            End Using
        Catch ex As System.Exception
            wl = False
        End Try
        salvar_arquivo_xml = wl
    End Function


    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, the same way a failed load does.
        Me.Dispose()
    End Sub



    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Uses the same two layout keys that Load restores.
        salvar_layout_grid(GridView1, Me.Name, True)
        salvar_layout_grid(GridView2, Me.Name & "2", True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes both saved layouts under the keys Load reads.
        excluir_layout_grid(Me.Name, True)
        excluir_layout_grid(Me.Name & "2", True)
    End Sub

End Class
