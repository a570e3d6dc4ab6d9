''' <summary>
''' Lists received electronic invoices (NFe) for a date range, optionally for one store, and lets
''' the user attach an invoice's XML file to the selected grid row. Every server call chooses its
''' route by wc_tipoacesso: "D" goes through WebServiceLocal, and any other value goes through a
''' SOAP client returned by criar_obj_web(0). Load fills the store lookup through carregar_dataset,
''' SimpleButton5 fills tbNotas, and the nav links then act on the row of tbNotas selected in
''' GridView1. The XML import reads the file into an inferred DataSet, copies header, item and
''' installment fields into the cabec, prod and dup tables of dsCarga, sends them to the server, and
''' updates the selected row from the reply. Other forms receive their input through the shared
''' stPegaData and stRepositorioXML structures.
''' </summary>
Public Class frmNotasRecebidas
    ''' <summary>
    ''' Active stores returned by the server; it is the data source of LookUpEdit2 through
    ''' LojaBindingSource.
    ''' </summary>
    Dim tbLoja_resumo As DataTable = New DataTable
    ''' <summary>
    ''' Result of the last query, bound to the grid. It is Public, and every row action indexes it
    ''' with wn_linhadev(GridView1).
    ''' </summary>
    Public tbNotas As DataTable = New DataTable

    Private Sub frmNotasRecebidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' Store option 2 leaves LookUpEdit2 disabled, so the first query covers all stores (store
        ' code 0).
        optTipoPeriodo.EditValue = 1
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        ' The default range runs from primeiro_dia to ultimo_dia of today.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbNotas.Rows.Clear()
        ' The form cannot work without the store list, so a failed load closes it right away.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        ' Passes the current range to the picker through the shared stPegaData structure.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' Reset before the dialog, so a cancelled dialog leaves confirma False and the dates
        ' unchanged.
        stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a newly created form.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the store list comes back empty or the call throws, after showing the
    ''' error. Load treats False as fatal.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim wbCadastros As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbCadastros = criar_obj_web(0)
                tbLoja_resumo = wbCadastros.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty table counts as a load failure.
            If tb_Vazia(tbLoja_resumo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            ' Preselects the first store, so LookUpEdit2 already has a value when option 1 enables
            ' it.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        ' Only option 1 (a single store) lets the user pick a store. Any other value means all
        ' stores.
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' 0 is sent when the query covers all stores.
        Dim wn_cod_loja As Integer = 0
        If RadioGroup2.EditValue = 1 Then
            wn_cod_loja = LookUpEdit2.EditValue
        End If
        Dim vtipo As Integer = optTipoPeriodo.EditValue
        Dim vinicio As DateTime
        Dim vfinal As DateTime

        vinicio = dtInicio.DateTime
        vfinal = dtFinal.DateTime
        ' Times are dropped, so the range is compared by whole days.
        vinicio = data_sem_hora(vinicio)
        vfinal = data_sem_hora(vfinal)
        ' The bound table is cleared first, so the grid is empty if the query fails or returns no
        ' rows.
        tbNotas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbNotas = WebServiceLocal.nfeConsulta_notasrecebidas(wn_wregcliente, vinicio, vfinal, vtipo, wn_cod_loja)
            Else
                Dim wbCadastros As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbCadastros = criar_obj_web(0)
                tbNotas = wbCadastros.nfeConsulta_notasrecebidas(wn_wregcliente, vinicio, vfinal, vtipo, wn_cod_loja)
            End If
            fechar_aguardando()
            ' An empty result is reported as a failure. The grid keeps the cleared rows and is not
            ' rebound.
            If tb_Vazia(tbNotas) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            NotasrecebidasBindingSource.DataSource = tbNotas
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub navGravaXML_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGravaXML.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' Only one XML is stored per invoice. A nonzero repository code means one is already
        ' saved.
        If tbNotas.Rows(wn_linhadev(GridView1))("codigo_repositorio") <> 0 Then
            mensagem("Atenção!", "Esta NFe já tem XML gravado.")
            Exit Sub
        End If
        OpenFileDialog1.InitialDirectory = "C:"
        OpenFileDialog1.FilterIndex = 2
        ' The pattern stays as FileName when the dialog is cancelled, so the check on the "*.XML"
        ' text catches a cancel.
        OpenFileDialog1.FileName = "*.XML"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub

        Dim wc_arquivo As String = ""
        Dim wc_extensao As String = ""
        wc_arquivo = OpenFileDialog1.FileName
        If wc_arquivo = "*.XML" Then Exit Sub
        ' Path.GetExtension returns the dot, which Mid(…, 2) strips. For example, ".xml" becomes
        ' "XML" after UCase.
        wc_extensao = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
        wc_extensao = Trim(wc_extensao)
        wc_extensao = Mid(wc_extensao, 2)
        wc_extensao = UCase(wc_extensao)
        If wc_extensao <> "XML" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If

        Dim dsLeitura As New DataSet
        Dim dsCarga As New DataSet
        Dim wc_chaveacessonfe As String = ""

        ' dsCarga is the payload for the server. The cabec table holds one header row, prod holds
        ' one row per item, and dup holds one row per installment.
        dsCarga.Tables.Add("cabec")
        dsCarga.Tables("cabec").Columns.Add("chaveacessonfe", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("numeronf", GetType(Integer))
        dsCarga.Tables("cabec").Columns.Add("serienf", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("valornf", GetType(Single))
        dsCarga.Tables("cabec").Columns.Add("emissaonf", GetType(DateTime))
        dsCarga.Tables("cabec").Columns.Add("codpessoa", GetType(Integer))
        dsCarga.Tables("cabec").Columns.Add("cpf", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("cnpj", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("razao", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("cnpjdestino", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("valoricms", GetType(Single))
        dsCarga.Tables("cabec").Columns.Add("valorpis", GetType(Single))
        dsCarga.Tables("cabec").Columns.Add("valorcofins", GetType(Single))
        dsCarga.Tables("cabec").Columns.Add("xPed", GetType(String))
        dsCarga.Tables("cabec").Columns.Add("vdesc", GetType(Single))

        dsCarga.Tables.Add("prod")
        dsCarga.Tables("prod").Columns.Add("xProd", GetType(String))
        dsCarga.Tables("prod").Columns.Add("cProd", GetType(String))
        dsCarga.Tables("prod").Columns.Add("cEAN", GetType(String))
        dsCarga.Tables("prod").Columns.Add("NCM", GetType(String))
        dsCarga.Tables("prod").Columns.Add("qCom", GetType(Integer))
        dsCarga.Tables("prod").Columns.Add("vUnCom", GetType(Single))
        dsCarga.Tables("prod").Columns.Add("xPed", GetType(String))
        dsCarga.Tables("prod").Columns.Add("valoricmsitem", GetType(Single))

        dsCarga.Tables.Add("dup")
        dsCarga.Tables("dup").Columns.Add("nDup", GetType(String))
        dsCarga.Tables("dup").Columns.Add("dVenc", GetType(DateTime))
        dsCarga.Tables("dup").Columns.Add("vDup", GetType(Single))

        Dim iLinha As Integer
        Try
            ' DTDs are ignored and no resolver is set, so external entities in the file are not
            ' fetched. ReadXml then infers one table per repeated or nested element (infNFe, ide,
            ' emit, dest, ICMSTot, prod, det, dup, ICMS00…).
            Using leitorXml As System.Xml.XmlReader = System.Xml.XmlReader.Create(wc_arquivo, New System.Xml.XmlReaderSettings With {.DtdProcessing = System.Xml.DtdProcessing.Ignore, .XmlResolver = Nothing})
                dsLeitura.ReadXml(leitorXml)
            End Using
            wc_chaveacessonfe = dsLeitura.Tables("infNFe").Rows(0)("id")
            ' A 47-character id carries a 3-character prefix before the 44-character access key.
            ' Mid from position 4 for 44 characters keeps just the key.
            If Len(wc_chaveacessonfe) = 47 Then wc_chaveacessonfe = Mid(wc_chaveacessonfe, 4, 44)
            If Len(wc_chaveacessonfe) <> 44 Then
                mensagem("Atenção!", "Arquivo escolhido não tem Chave de Acesso compatível.")
                Exit Sub
            End If

            dsCarga.Tables("cabec").Rows.Add()
            With dsCarga.Tables("cabec").Rows(0)
                .Item("chaveacessonfe") = wc_chaveacessonfe
                .Item("numeronf") = dsLeitura.Tables("ide").Rows(0)("nNF")
                .Item("serienf") = dsLeitura.Tables("ide").Rows(0)("serie")
                .Item("emissaonf") = dsLeitura.Tables("ide").Rows(0)("dhEmi")
                ' An issuer with a CNPJ element is stored as codpessoa 2 with the cpf column
                ' blank. Otherwise it is stored as codpessoa 1 with its CPF and the cnpj column
                ' blank.
                If dsLeitura.Tables("emit").Columns.Contains("CNPJ") Then
                    .Item("codpessoa") = 2
                    .Item("cpf") = ""
                    .Item("cnpj") = retorna_cnpj_padrao(dsLeitura.Tables("emit").Rows(0)("CNPJ"))
                Else
                    .Item("codpessoa") = 1
                    .Item("cpf") = retorna_cpf_padrao(dsLeitura.Tables("emit").Rows(0)("CPF"))
                    .Item("cnpj") = ""
                End If
                .Item("razao") = dsLeitura.Tables("emit").Rows(0)("xNome")
                ' When the recipient has no CNPJ, cnpjdestino stays DBNull.
                If dsLeitura.Tables("dest").Columns.Contains("CNPJ") Then
                    .Item("cnpjdestino") = retorna_cnpj_padrao(dsLeitura.Tables("dest").Rows(0)("CNPJ"))
                End If
                .Item("valornf") = retorna_valor_nf(dsLeitura.Tables("ICMSTot").Rows(0)("vNF"))
                .Item("valoricms") = retorna_valor_nf(dsLeitura.Tables("ICMSTot").Rows(0)("vICMS"))
                .Item("valorpis") = retorna_valor_nf(dsLeitura.Tables("ICMSTot").Rows(0)("vPIS"))
                .Item("valorcofins") = retorna_valor_nf(dsLeitura.Tables("ICMSTot").Rows(0)("vCOFINS"))
                .Item("vdesc") = retorna_valor_nf(dsLeitura.Tables("ICMSTot").Rows(0)("vdesc"))
                .Item("xPed") = ""
            End With
            If dsLeitura.Tables.Contains("prod") Then
                ' Rows are added in step with the source rows, so index iLinha points at the same
                ' item in both tables.
                For iLinha = 0 To dsLeitura.Tables("prod").Rows.Count - 1
                    With dsLeitura.Tables("prod").Rows(iLinha)
                        dsCarga.Tables("prod").Rows.Add()
                        dsCarga.Tables("prod").Rows(iLinha)("xProd") = retorna_descricao_completa_produto(dsLeitura, iLinha)
                        ' Product codes are cut to their first 20 characters.
                        dsCarga.Tables("prod").Rows(iLinha)("cProd") = Mid(.Item("cProd"), 1, 20)
                        dsCarga.Tables("prod").Rows(iLinha)("cEAN") = .Item("cEAN")
                        dsCarga.Tables("prod").Rows(iLinha)("NCM") = .Item("NCM")
                        ' The quantity becomes an integer through retorna_valor_nf_inteiro, so
                        ' fractional quantities are rounded.
                        dsCarga.Tables("prod").Rows(iLinha)("qCom") = retorna_valor_nf_inteiro(.Item("qCom"))
                        dsCarga.Tables("prod").Rows(iLinha)("vUnCom") = retorna_valor_nf(.Item("vUnCom"))
                        Try
                            ' xPed is optional per item. A missing column leaves DBNull, and a
                            ' read error stores an empty string.
                            If dsLeitura.Tables("prod").Columns.Contains("xPed") Then dsCarga.Tables("prod").Rows(iLinha)("xPed") = .Item("xPed").ToString
                        Catch ex As Exception
                            dsCarga.Tables("prod").Rows(iLinha)("xPed") = ""
                        End Try

                        ' The item's det_Id is the key used to find its ICMS00 amount.
                        dsCarga.Tables("prod").Rows(iLinha)("valoricmsitem") = retorna_valor_icmsitem(dsLeitura, .Item("det_Id"))
                    End With
                Next
            End If
            If dsLeitura.Tables.Contains("dup") Then
                For iLinha = 0 To dsLeitura.Tables("dup").Rows.Count - 1
                    With dsLeitura.Tables("dup").Rows(iLinha)
                        dsCarga.Tables("dup").Rows.Add()
                        dsCarga.Tables("dup").Rows(iLinha)("nDup") = .Item("nDup")
                        dsCarga.Tables("dup").Rows(iLinha)("dVenc") = .Item("dVenc")
                        dsCarga.Tables("dup").Rows(iLinha)("vDup") = retorna_valor_nf(.Item("vDup"))
                    End With
                Next
            End If
        Catch ex As Exception
            ' Any missing table or column in the XML ends up here, and nothing is sent to the
            ' server.
            erro_comum(Err.Description)
            Exit Sub
        End Try
        If dsCarga.Tables("cabec").Rows.Count = 0 Then
            mensagem("Atenção!", "Tipo de arquivo não compatível.")
            Exit Sub
        End If

        If confirma("Salvar", "Deseja salvar o XML da NFe de Recebimento ?") = False Then Exit Sub

        Dim wn_codigo As Integer

        ' The server links the XML to the invoice through this row's codigo.
        wn_codigo = tbNotas.Rows(wn_linhadev(GridView1))("codigo")

        ' vf records only transport failures. A refusal by the server comes back in
        ' tb.Rows(0)("vf") instead.
        Dim vf As Boolean = True
        Dim tb As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmNFE_NfeGravarXMLRecebimento_DataSet(wn_wregcliente, wn_codigo, dsCarga)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wbTitulos As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbTitulos = criar_obj_web(0)
                tb = wbTitulos.frmNFE_NfeGravarXMLRecebimento_DataSet(wn_wregcliente, wn_codigo, dsCarga)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries success (vf), a message, and the new codigo_repositorio
        ' and vicmspedido.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        With tbNotas.Rows(wn_linhadev(GridView1))
            ' The row is updated locally instead of re-running the query. The access key is filled
            ' in only if the row had none.
            If .Item("chaveacessonfe") = "" Then .Item("chaveacessonfe") = wc_chaveacessonfe
            .Item("vicmsnota") = dsCarga.Tables("cabec").Rows(0)("valoricms")
            .Item("vicmspedido") = tb.Rows(0)("vicmspedido")
            .Item("codigo_repositorio") = tb.Rows(0)("codigo_repositorio")
            .Item("temxml") = "SIM"
        End With
        ' AcceptChanges leaves the patched row unmodified in tbNotas.
        tbNotas.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub
    ''' <summary>
    ''' Returns the vICMS of the first ICMS00 row whose ICMS_Id equals wc_id. It returns 0 when
    ''' there is no ICMS00 table or no match. The dot-to-separator swap works as in
    ''' retorna_valor_nf.
    ''' </summary>
    Function retorna_valor_icmsitem(ByVal dsLeitura As DataSet, ByVal wc_id As String) As Single
        Dim wn_valor As Single = 0
        If dsLeitura.Tables.Contains("ICMS00") Then
            Dim iLinha As Integer
            For iLinha = 0 To dsLeitura.Tables("ICMS00").Rows.Count - 1
                With dsLeitura.Tables("ICMS00").Rows(iLinha)
                    If .Item("ICMS_Id") = wc_id Then
                        Dim wc_valor As String
                        wc_valor = .Item("vICMS")
                        wc_valor = wc_valor.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                        wn_valor = wc_valor
                        Exit For
                    End If
                End With
            Next
        End If
        Return wn_valor
    End Function
    ''' <summary>
    ''' Builds an item description from xProd, followed by a space and the infAdProd of the det row
    ''' that shares its det_Id, cut to 200 characters. For example, "PARAFUSO" and "M6 INOX" give
    ''' "PARAFUSO M6 INOX". When infAdProd is absent or blank, only xProd is used.
    ''' </summary>
    Function retorna_descricao_completa_produto(ByVal dsLeitura As DataSet, ByVal wn_linha As Integer) As String
        Dim wc_retorno As String = ""
        Dim wc_produto As String = ""
        Dim wc_adprod As String = ""
        Dim iLinha As Integer
        Dim wc_det_id As String
        With dsLeitura.Tables("prod").Rows(wn_linha)
            wc_produto = Trim(.Item("xProd"))
            wc_det_id = .Item("det_Id")
        End With
        If dsLeitura.Tables.Contains("det") Then
            If dsLeitura.Tables("det").Columns.Contains("infAdProd") Then
                For iLinha = 0 To dsLeitura.Tables("det").Rows.Count - 1
                    With dsLeitura.Tables("det").Rows(iLinha)
                        If .Item("det_Id") = wc_det_id Then
                            wc_adprod = Trim(.Item("infAdProd"))
                            Exit For
                        End If
                    End With
                Next
            End If
        End If
        If wc_adprod <> "" Then
            wc_retorno = wc_produto & " " & wc_adprod
        Else
            wc_retorno = wc_produto
        End If
        wc_retorno = Mid(wc_retorno, 1, 200)
        Return wc_retorno
    End Function
    Function retorna_valor_nf(ByVal wc_valor As String) As Single
        ' The implicit String-to-Single conversion follows the current culture, so the XML's dot
        ' is swapped for that culture's decimal separator. Example: "1234.56" becomes "1234,56"
        ' under pt-BR, read as 1234.56.
        wc_valor = wc_valor.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Return wc_valor
    End Function
    ''' <summary>
    ''' Applies the same separator swap, then converts to Integer. The string is parsed as a number
    ''' and rounded half to even. For example, "10.0000" becomes 10 and "2.5" becomes 2 under pt-BR.
    ''' </summary>
    Function retorna_valor_nf_inteiro(ByVal wc_valor As String) As Integer
        wc_valor = wc_valor.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Return wc_valor
    End Function

    Private Sub navVerXML_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerXML.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' Viewing needs a stored XML, the reverse of the check in navGravaXML.
        If tbNotas.Rows(wn_linhadev(GridView1))("codigo_repositorio") = 0 Then
            mensagem("Atenção!", "Esta NFe não tem XML gravado.")
            Exit Sub
        End If
        ' The detail form reads the code to show from the shared stRepositorioXML structure.
        stRepositorioXML.codigo = tbNotas.Rows(wn_linhadev(GridView1))("codigo_repositorio")
        frmRepositorioNFE_Detalhes.ShowDialog()
    End Sub

    Private Sub navRemessa_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRemessa.LinkClicked
        ' A valid grid row is required, but nothing from the row is passed to the dialog here.
        If linha_valida(GridView1) = False Then Exit Sub
        frmNFE_InformarNFeRemessa.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently laid out, under the title "Notas Recebidas".
        botao_imprimir(GridControl1, GridView1, "Notas Recebidas", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under the form's name, the same key carregar_layout_grid reads on
        ' Load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
