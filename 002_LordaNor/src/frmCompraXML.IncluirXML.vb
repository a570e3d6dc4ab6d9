' Imports electronic invoice (NF-e) XML files into a purchase repository through a web service,
' and handles the grid actions tied to that repository. The import click handler reads the chosen
' file into a DataSet with ReadXml. verifica_xml_ok then confirms that the required tables exist.
' capturar_arquivo_readxml flattens the data into a fixed-shape DataSet, using the number helpers
' to parse values, and sends it to the service. On success it leaves the access key in
' wc_ultimachaveacessoselecionada, which drives the repository filter. The other handlers work on
' the selected GridView1 row of tbRepositorio and pass values to dialogs through shared structures
' such as stFornecedor, stRepositorioXML and stPagarNota.
Partial Public Class frmCompraXML
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdIncluirXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluirXML.ItemClick
        Dim ds As New DataSet
        verifica_nomes_pastas_digitais()
        ' An empty configured XML folder falls back to the root of drive C so the dialog always
        ' opens somewhere.
        If stDigital.xmlpagar = "" Then
            stDigital.xmlpagar = "C:"
        End If
        OpenFileDialog1.InitialDirectory = stDigital.xmlpagar ' Diretorio
        OpenFileDialog1.FilterIndex = 2
        ' The file name is preset to "*.XML". If the dialog is cancelled, that value is left
        ' unchanged, which is why the check below exits on "*.XML".
        OpenFileDialog1.FileName = "*.XML"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        Dim lc_arquivo As String = ""
        Dim lc_extensao As String = ""
        lc_arquivo = OpenFileDialog1.FileName
        If lc_arquivo = "*.XML" Then
            Exit Sub
        End If
        ' The extension is normalised before comparison. For example, ".xml" is trimmed, loses its
        ' leading dot through Mid from position 2, and is uppercased to "XML". Any other extension
        ' stops the import with a message.
        lc_extensao = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
        lc_extensao = Trim(lc_extensao)
        lc_extensao = Mid(lc_extensao, 2)
        lc_extensao = UCase(lc_extensao)
        If lc_extensao <> "XML" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If
        Try
            ' DTD processing is prohibited and no resolver is set, so a file containing a DOCTYPE
            ' makes the read throw. The outer Catch reports that error instead of loading the
            ' file.
            Dim configLeitura As New System.Xml.XmlReaderSettings
            configLeitura.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            configLeitura.XmlResolver = Nothing
            Using leitor As System.Xml.XmlReader = System.Xml.XmlReader.Create(lc_arquivo, configLeitura)
                ' ReadXml infers one DataTable per repeated or complex element, such as infNFe,
                ' emit, prod and ICMSTot. Nested elements are linked by generated "<parent>_Id"
                ' columns, and the later lookups depend on those columns.
                ds.ReadXml(leitor)
            End Using
            If verifica_xml_ok(ds) = False Then Exit Sub
            ' The key is cleared before the capture because capturar_arquivo_readxml sets it only
            ' on success. The filter then receives either the new key or an empty one.
            wc_ultimachaveacessoselecionada = ""
            If capturar_arquivo_readxml(ds) Then
                filtrar_repositorio(1, 0, wc_ultimachaveacessoselecionada, 0)
            Else
                erro_comum("Não foi possível incluir XML.")
            End If
        Catch erro As Exception
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required tables in a fixed order and stops at the first missing one. Only one
    ''' message is shown, and no later table is checked after a failure.
    ''' </summary>
    Function verifica_xml_ok(ds As DataSet) As Boolean
        If consiste_leitura_xml(ds, "infNFe") = False Then
            mensagem("Atenção!", "Informação da Chave de Acesso não encontrada.")
            Return False
        End If
        If consiste_leitura_xml(ds, "emit") = False Then
            mensagem("Atenção!", "Tabela de Emissor não encontrada.")
            Return False
        End If
        If consiste_leitura_xml(ds, "enderEmit") = False Then
            mensagem("Atenção!", "Tabela de Endereço do Emissor não encontrado.")
            Return False
        End If
        If consiste_leitura_xml(ds, "prod") = False Then
            mensagem("Atenção!", "Tabela de Produtos não encontrada.")
            Return False
        End If
        If consiste_leitura_xml(ds, "dest") = False Then
            mensagem("Atenção!", "Tabela de Destinatário não encontrada.")
            Return False
        End If
        If consiste_leitura_xml(ds, "ICMSTot") = False Then
            mensagem("Atenção!", "Tabela de Impostos não encontrada.")
            Return False
        End If
        If consiste_leitura_xml(ds, "ide") = False Then
            mensagem("Atenção!", "Dados de numeração da NF não encontrados.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns False for a DataSet with no tables, and otherwise True as soon as a table with
    ''' exactly the given name is found.
    ''' </summary>
    Public Function consiste_leitura_xml(ds As DataSet, wc_tabela As String) As Boolean
        Dim wl_encontrado As Boolean = False
        If ds.Tables.Count = 0 Then
            Return False
        End If
        Dim i As Integer
        For i = 0 To ds.Tables.Count - 1
            If ds.Tables(i).TableName = wc_tabela Then
                wl_encontrado = True
                Exit For
            End If
        Next i
        Return wl_encontrado
    End Function

    ''' <summary>
    ''' Builds dsNFE with the fixed tables cabec, prod, dup, info and enderEmit, whose column names
    ''' and types are what the service receives. Any exception while filling them, such as a missing
    ''' column or an unparsable number, makes the function return False before anything is sent.
    ''' </summary>
    Public Function capturar_arquivo_readxml(ds As DataSet) As Boolean
        Dim dsNFE As New DataSet, wc As String = "", x As Integer
        Dim wc_texto As String = "", wc_tipo As String = ""
        dsNFE.Tables.Add("cabec")
        dsNFE.Tables("cabec").Columns.Add("chaveacessonfe", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("numeronf", GetType(Integer))
        dsNFE.Tables("cabec").Columns.Add("serienf", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("valornf", GetType(Single))
        dsNFE.Tables("cabec").Columns.Add("emissaonf", GetType(Date))
        dsNFE.Tables("cabec").Columns.Add("codpessoa", GetType(Integer))
        dsNFE.Tables("cabec").Columns.Add("cpf", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("cnpj", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("razao", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("cnpjdestino", GetType(String))

        dsNFE.Tables("cabec").Columns.Add("valoricms", GetType(Single))
        dsNFE.Tables("cabec").Columns.Add("valorpis", GetType(Single))
        dsNFE.Tables("cabec").Columns.Add("valorcofins", GetType(Single))
        dsNFE.Tables("cabec").Columns.Add("xPed", GetType(String))
        dsNFE.Tables("cabec").Columns.Add("vdesc", GetType(Single))

        dsNFE.Tables.Add("prod")
        dsNFE.Tables("prod").Columns.Add("xProd", GetType(String))
        dsNFE.Tables("prod").Columns.Add("cProd", GetType(String))
        dsNFE.Tables("prod").Columns.Add("cEAN", GetType(String))
        dsNFE.Tables("prod").Columns.Add("NCM", GetType(String))
        dsNFE.Tables("prod").Columns.Add("qCom", GetType(Integer))
        dsNFE.Tables("prod").Columns.Add("vUnCom", GetType(Single))
        dsNFE.Tables("prod").Columns.Add("xPed", GetType(String))
        dsNFE.Tables("prod").Columns.Add("valoricmsitem", GetType(Single))

        dsNFE.Tables.Add("dup")
        dsNFE.Tables("dup").Columns.Add("nDup", GetType(String))
        dsNFE.Tables("dup").Columns.Add("dVenc", GetType(Date))
        dsNFE.Tables("dup").Columns.Add("vDup", GetType(Single))



        dsNFE.Tables.Add("info")
        dsNFE.Tables("info").Columns.Add("infcpl", GetType(String))

        dsNFE.Tables.Add("enderEmit")
        dsNFE.Tables("enderEmit").Columns.Add("ie", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("tipologradouro", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("logradouro", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("numero", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("complemento", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("bairro", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("cidade", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("estado", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("cep", GetType(String))
        dsNFE.Tables("enderEmit").Columns.Add("cidadeibge", GetType(Integer))

        Try

            ' The key comes from the id attribute of infNFe. A 47-character value has its first
            ' three characters dropped. For example, a three-character prefix followed by 44
            ' digits leaves just the 44 digits. Any length other than 44 after that rejects the
            ' file.
            wc = ds.Tables("infNFe").Rows(0)("id")
            If Len(wc) = 47 Then
                wc = Mid(wc, 4, 44)
            End If
            If Len(wc) <> 44 Then
                Return False
            End If
            dsNFE.Tables("cabec").Rows.Add()
            With dsNFE.Tables("cabec").Rows(0)

                .Item("chaveacessonfe") = wc
                .Item("numeronf") = ds.Tables("ide").Rows(0)("nNF")
                .Item("serienf") = ds.Tables("ide").Rows(0)("serie")
                ' Only row 0 of ide, emit, dest and ICMSTot is read, so a file holding more than
                ' one invoice contributes only the first one's header.
                .Item("emissaonf") = ds.Tables("ide").Rows(0)("dhEmi")


                ' The emitter type is chosen by whether the inferred emit table has a CNPJ column.
                ' If it does, codpessoa is 2 and cpf is empty; otherwise codpessoa is 1 and the
                ' CPF column must exist, or the Catch returns False.
                If ds.Tables("emit").Columns.Contains("CNPJ") Then
                    .Item("codpessoa") = 2
                    .Item("cpf") = ""
                    .Item("cnpj") = retorna_cnpj_padrao(ds.Tables("emit").Rows(0)("CNPJ"))
                Else
                    .Item("codpessoa") = 1
                    .Item("cpf") = retorna_cpf_padrao(ds.Tables("emit").Rows(0)("CPF"))
                    .Item("cnpj") = ""
                End If
                .Item("razao") = ds.Tables("emit").Rows(0)("xNome")

                ' When the recipient has no CNPJ column, cnpjdestino is never assigned and stays
                ' DBNull in the row sent.
                If ds.Tables("dest").Columns.Contains("CNPJ") Then
                    .Item("cnpjdestino") = retorna_cnpj_padrao(ds.Tables("dest").Rows(0)("CNPJ"))
                End If
                ' All totals go through retorna_valor_nf, so each of these ICMSTot fields must be
                ' present and numeric. The lowercase "vdesc" still resolves because DataTable
                ' column lookups by name fall back to a case-insensitive match.
                .Item("valornf") = retorna_valor_nf(ds.Tables("ICMSTot").Rows(0)("vNF"))
                .Item("valoricms") = retorna_valor_nf(ds.Tables("ICMSTot").Rows(0)("vICMS"))
                .Item("valorpis") = retorna_valor_nf(ds.Tables("ICMSTot").Rows(0)("vPIS"))
                .Item("valorcofins") = retorna_valor_nf(ds.Tables("ICMSTot").Rows(0)("vCOFINS"))
                .Item("vdesc") = retorna_valor_nf(ds.Tables("ICMSTot").Rows(0)("vdesc"))
                .Item("xPed") = ""

            End With

            ' Each source prod row x becomes dsNFE prod row x, so the two tables keep the same
            ' order and count.
            With ds.Tables("prod")
                Dim drLeitura As DataRow
                For x = 0 To .Rows.Count - 1
                    drLeitura = .Rows(x)
                    dsNFE.Tables("prod").Rows.Add()
                    dsNFE.Tables("prod").Rows(x)("xProd") = retorna_descricao_completa_produto(ds, x)
                    ' The product code is cut to its first 20 characters; shorter codes pass
                    ' through unchanged.
                    dsNFE.Tables("prod").Rows(x)("cProd") = Mid(drLeitura.Item("cProd"), 1, 20)
                    dsNFE.Tables("prod").Rows(x)("cEAN") = drLeitura.Item("cEAN")
                    dsNFE.Tables("prod").Rows(x)("NCM") = drLeitura.Item("NCM")
                    ' The quantity is stored as an Integer, so fractional quantities are rounded
                    ' by retorna_valor_nf_inteiro.
                    dsNFE.Tables("prod").Rows(x)("qCom") = retorna_valor_nf_inteiro(drLeitura.Item("qCom"))
                    dsNFE.Tables("prod").Rows(x)("vUnCom") = retorna_valor_nf(drLeitura.Item("vUnCom"))
                    Try
                        ' xPed is optional per file. It is copied only when the column exists, and
                        ' if reading it throws, the item's xPed is set to an empty string instead
                        ' of failing the import.
                        If ds.Tables("prod").Columns.Contains("xPed") Then
                            dsNFE.Tables("prod").Rows(x)("xPed") = drLeitura.Item("xPed").ToString
                        End If
                    Catch ex As Exception
                        dsNFE.Tables("prod").Rows(x)("xPed") = ""
                    End Try
                    ' The item's det_Id, which is the generated link to its parent det element, is
                    ' the key used to find the item's ICMS value.
                    dsNFE.Tables("prod").Rows(x)("valoricmsitem") = retorna_valor_icmsitem(ds, drLeitura.Item("det_Id"))
                    drLeitura = Nothing
                Next
            End With
            ' The dup table exists only when the file has installments. Without it, dsNFE's dup
            ' table is sent empty.
            If ds.Tables.Contains("dup") Then
                With ds.Tables("dup")
                    Dim drLeitura As DataRow
                    For x = 0 To .Rows.Count - 1
                        drLeitura = .Rows(x)
                        dsNFE.Tables("dup").Rows.Add()
                        dsNFE.Tables("dup").Rows(x)("nDup") = drLeitura.Item("nDup")
                        dsNFE.Tables("dup").Rows(x)("dVenc") = drLeitura.Item("dVenc")
                        dsNFE.Tables("dup").Rows(x)("vDup") = retorna_valor_nf(drLeitura.Item("vDup"))
                        drLeitura = Nothing
                    Next
                End With
            End If

            ' The additional information is taken from infcpl when that column exists, and only
            ' otherwise from infAdFisco. A null or blank value adds no info row, so info holds
            ' zero or one row.
            If ds.Tables.Contains("infAdic") Then
                If ds.Tables("infAdic").Rows.Count <> 0 Then
                    If ds.Tables("infAdic").Columns.Contains("infcpl") Then
                        If Not IsDBNull(ds.Tables("infAdic").Rows(0)("infcpl")) Then
                            If Trim(ds.Tables("infAdic").Rows(0)("infcpl")) <> "" Then
                                dsNFE.Tables("info").Rows.Add()
                                dsNFE.Tables("info").Rows(0)("infcpl") = Trim(ds.Tables("infAdic").Rows(0)("infcpl"))
                            End If
                        End If
                    Else
                        If ds.Tables("infAdic").Columns.Contains("infAdFisco") Then
                            If Not IsDBNull(ds.Tables("infAdic").Rows(0)("infAdFisco")) Then
                                If Trim(ds.Tables("infAdic").Rows(0)("infAdFisco")) <> "" Then
                                    dsNFE.Tables("info").Rows.Add()
                                    dsNFE.Tables("info").Rows(0)("infcpl") = Trim(ds.Tables("infAdic").Rows(0)("infAdFisco"))
                                End If
                            End If
                        End If

                    End If


                End If
            End If

            If ds.Tables.Contains("enderEmit") Then
                If ds.Tables("enderEmit").Rows.Count <> 0 Then
                    dsNFE.Tables("enderEmit").Rows.Add()
                    With dsNFE.Tables("enderEmit").Rows(0)
                        ' The state registration is read from the emit table, not from enderEmit,
                        ' but is stored with the address.
                        .Item("ie") = ds.Tables("emit").Rows(0).Item("IE")

                        ' wc_tipo is taken from bloco_da_linha applied to the street text with 1,
                        ' and wc_texto is then rebuilt by conteudo_linha_apostexto from the text
                        ' and that result. Both are then cut to 60 and 10 characters and
                        ' uppercased.
                        wc_texto = Trim(ds.Tables("enderEmit").Rows(0)("xlgr"))
                        wc_tipo = bloco_da_linha(wc_texto, 1)
                        wc_texto = conteudo_linha_apostexto(wc_texto, wc_tipo)
                        wc_texto = Mid(wc_texto, 1, 60)
                        wc_tipo = Mid(wc_tipo, 1, 10)
                        .Item("tipologradouro") = UCase(wc_tipo)
                        .Item("logradouro") = UCase(wc_texto)
                        ' Each address part is uppercased and cut to a fixed width: number 10,
                        ' complement 20, district 40, city 40 and state 2 characters.
                        .Item("numero") = Mid(UCase(ds.Tables("enderEmit").Rows(0)("nro")), 1, 10)
                        If ds.Tables("enderEmit").Columns.Contains("xCpl") Then
                            .Item("complemento") = Mid(UCase(ds.Tables("enderEmit").Rows(0)("xCpl")), 1, 20)
                        Else
                            .Item("complemento") = ""
                        End If

                        .Item("bairro") = Mid(UCase(ds.Tables("enderEmit").Rows(0)("xbairro")), 1, 40)
                        .Item("cidade") = Mid(UCase(ds.Tables("enderEmit").Rows(0)("xmun")), 1, 40)
                        .Item("estado") = Mid(UCase(ds.Tables("enderEmit").Rows(0)("uf")), 1, 2)
                        .Item("cep") = retorna_cep_formatado(ds.Tables("enderEmit").Rows(0)("cep"))
                        ' Val reads the leading numeric part of cmun, giving 0 when the value does
                        ' not start with a digit.
                        .Item("cidadeibge") = Val(ds.Tables("enderEmit").Rows(0)("cmun"))
                    End With
                End If
            End If


        Catch ex As Exception
            Return False
        End Try

        If dsNFE.Tables("cabec").Rows.Count = 0 Then
            Return False
        End If
        Dim wl_resp As Boolean = True
        Dim tb As New DataTable
        ' The waiting indicator is closed after the service call in both branches, because each
        ' call's failure is caught locally and only flips wl_resp.
        exibir_aguardando()
        ' Access type "D" sends dsNFE through WebServiceLocal. Any other value sends it through
        ' the SOAP client returned by criar_obj_web(0). Both return a table whose first row
        ' reports the outcome.
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.frmNFE_CapturarXML_DataSet(wn_wregcliente, dsNFE)
            Catch
                wl_resp = False
            End Try
        Else
            Try
                Dim ws_v2 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_v2 = criar_obj_web(0)
                tb = ws_v2.frmNFE_CapturarXML_DataSet(wn_wregcliente, dsNFE)
            Catch
                wl_resp = False
            End Try

        End If
        fechar_aguardando()
        If wl_resp = False Then
            Return False
        End If
        ' The service's verdict is the vf column of the first returned row. Only when it is True
        ' does the access key get stored for the caller's filter.
        If tb.Rows(0)("vf") = False Then
            Return False
        Else
            wc_ultimachaveacessoselecionada = wc
            Return True
        End If
    End Function

    ''' <summary>
    ''' Formats an 8-character postal code as five characters, a hyphen and three characters. For
    ''' example, "01310100" becomes "01310-100"; any other length returns an empty string.
    ''' </summary>
    Function retorna_cep_formatado(wc_cep As String) As String
        Dim wc_resp As String = ""
        If Len(wc_cep) = 8 Then
            wc_resp = Mid(wc_cep, 1, 5) & "-" & Mid(wc_cep, 6, 3)
        End If
        Return wc_resp
    End Function

    ''' <summary>
    ''' Returns 0 when there is no ICMS00 table or no row whose ICMS_Id equals the given id.
    ''' Otherwise it returns the vICMS of the first matching row.
    ''' </summary>
    Public Function retorna_valor_icmsitem(dsLeitura As DataSet, wc_id As String) As Single
        Dim wc_resp As Single = 0
        If dsLeitura.Tables.Contains("ICMS00") Then
            With dsLeitura.Tables("ICMS00")
                Dim drLeitura As DataRow, x As Integer
                For x = 0 To .Rows.Count - 1
                    drLeitura = .Rows(x)
                    If drLeitura.Item("ICMS_Id") = wc_id Then
                        Dim wc As String = drLeitura.Item("vICMS")
                        ' XML values use a dot as decimal separator, and CSng reads the current
                        ' culture's separator, so the dot is swapped for that separator first.
                        ' For example, "123.45" becomes "123,45" under pt-BR.
                        wc = wc.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                        wc_resp = CSng(wc)
                        Exit For
                    End If
                    drLeitura = Nothing
                Next
            End With
        End If
        Return wc_resp
    End Function

    ''' <summary>
    ''' Joins the product description with its additional product information from the det row that
    ''' has the same det_Id, separated by one space. The result is cut to 200 characters. For
    ''' example, "PARAFUSO" and "INOX" give "PARAFUSO INOX", and an empty or null extra leaves just
    ''' "PARAFUSO".
    ''' </summary>
    Public Function retorna_descricao_completa_produto(dsLeitura As DataSet, wn_linha As Integer) As String
        Dim wc_resp, wc_desc As String, wc_infOutros As String = ""
        Dim wc_id As String
        Dim drLeitura As DataRow
        Dim x As Integer
        drLeitura = dsLeitura.Tables("prod").Rows(wn_linha)
        wc_resp = ""
        wc_desc = Trim(drLeitura.Item("xProd"))
        wc_id = drLeitura.Item("det_Id")
        drLeitura = Nothing
        If dsLeitura.Tables.Contains("det") Then
            If dsLeitura.Tables("det").Columns.Contains("infAdProd") Then
                With dsLeitura.Tables("det")
                    For x = 0 To .Rows.Count - 1
                        drLeitura = .Rows(x)
                        If drLeitura("det_Id") = wc_id Then
                            If Not IsDBNull(drLeitura("infAdProd")) Then
                                wc_infOutros = Trim(drLeitura("infAdProd"))
                            End If
                            Exit For
                        End If
                        drLeitura = Nothing
                    Next
                End With
            End If
        End If
        If wc_infOutros <> "" Then
            wc_resp = wc_desc & " " & wc_infOutros
        Else
            wc_resp = wc_desc
        End If
        wc_resp = Mid(wc_resp, 1, 200)
        Return wc_resp
    End Function

    Public Function retorna_valor_nf(wc_valor As String) As Single
        ' The dot is swapped for the current culture's decimal separator. A non-numeric or empty
        ' value makes CSng throw, which the caller's Catch turns into a failed import.
        wc_valor = wc_valor.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        ' Under a culture whose separator is already a dot, the replace changes nothing and
        ' "10.50" is read as 10.5.
        Return CSng(wc_valor)
    End Function
    Public Function retorna_valor_nf_inteiro(wc_valor As String) As Integer
        ' The dot is swapped for the culture's separator, so a value such as "1.0000" is read as a
        ' decimal number and not as a thousands-grouped one.
        wc_valor = wc_valor.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Dim wc_resp As Single
        ' CInt rounds to the nearest whole number, with halves going to the even neighbour. For
        ' example, "2.5000" gives 2, "3.5000" gives 4 and "1.0000" gives 1.
        wc_resp = CInt(wc_valor)
        Return wc_resp
    End Function

    ''' <summary>
    ''' Links the selected repository row's emitter CNPJ to a supplier chosen in frmFornecedor. It
    ''' adds one row to tbFornecedores when the CNPJ is not already mapped and the dialog is
    ''' confirmed.
    ''' </summary>
    Private Sub cmdFornecedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFornecedor.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        Dim wc_cnpj As String = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpj")
        Dim x As Integer
        Dim wl_encontrado As Boolean = False
        ' The whole table is scanned without stopping at the first match. Any row with the same
        ' CNPJ blocks a duplicate mapping.
        For x = 0 To tbFornecedores.Rows.Count - 1
            With tbFornecedores.Rows(x)
                If .Item("cnpjfornecedor") = wc_cnpj Then
                    wl_encontrado = True
                End If
            End With
        Next
        If wl_encontrado = True Then
            mensagem("Atenção!", "Fornecedor já cadastrado.")
        Else
            Dim wn_codigo As Integer = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo")
            ' The repository emitter is filtered for the selected code before the supplier dialog
            ' opens. If that fails, the handler stops without opening it.
            If filtrar_repositorio_emitente(wn_codigo) = False Then
                Exit Sub
            End If
            ' frmFornecedor reads these fields when it opens, so they must all be set before
            ' ShowDialog. confirma starts False so that closing without choosing adds nothing.
            With stFornecedor
                .codigo = 0
                .confirma = False
                .mostrarelecionar = True
                .pedidocompra = False
                .mostrartodos = False
                .somenteselecionar = True
                .permitirindefinido = True
                .leituraXML = True
                .nomeform = Me.Name
            End With
            frmFornecedor.ShowDialog()
            If stFornecedor.confirma = True Then
                tbFornecedores.Rows.Add()
                Dim drLinha As DataRow = tbFornecedores.Rows.Item(tbFornecedores.Rows.Count - 1)
                drLinha.Item("cnpjfornecedor") = wc_cnpj
                drLinha.Item("fantasia") = stFornecedor.fantasia
                ' The supplier's code goes to codigopai and its chavecnpjfornecedor to
                ' codigofilho. Both are filled by the dialog through stFornecedor.
                drLinha.Item("codigopai") = stFornecedor.codigo
                drLinha.Item("codigofilho") = stFornecedor.chavecnpjfornecedor
            End If
        End If
    End Sub

    Private Sub cmdVerDetalhes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerDetalhes.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' The details dialog finds the record through stRepositorioXML.codigo, so the code must be
        ' set before ShowDialog.
        stRepositorioXML.codigo = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmRepositorioNFE_Detalhes.ShowDialog()
    End Sub

    Private Sub cmdBuscarChaveAcesso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBuscarChaveAcesso.ItemClick
        ' stPagarNota.xml is cleared first, so a value left from an earlier search is not taken as
        ' a result. Only a non-empty value set by the dialog leads to the grid being rebound.
        stPagarNota.xml = ""
        frmCompraXML_BuscarChave.ShowDialog()
        If stPagarNota.xml = "" Then
            Exit Sub
        End If
        ' The binding source is pointed at tbRepositorio again so the grid shows that table's
        ' current rows after the search.
        RepositorionfeBindingSource.DataSource = tbRepositorio
    End Sub
End Class
