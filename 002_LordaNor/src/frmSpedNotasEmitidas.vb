' Builds a pipe-delimited fiscal text file from the invoices a store issued over a date range. On
' load, the form fetches the store, status and CFOP tables plus an initial invoice set, using
' either WebServiceLocal or a SOAP client chosen by wc_tipoacesso. filtrar_notas refetches
' dsNotas, with its "cabec" and "itens" tables, for the chosen store and dates. navGerar then
' writes records in a fixed order: retornar_cabec, one C100 per invoice (with C190 lines for
' status 3), and retornar_rodape last. retornar_rodape depends on this order because its totals
' come from counters that the earlier writers increment through the shared file field.
Imports System.IO

Public Class frmSpedNotasEmitidas
    ''' <summary>
    ''' Replaced as a whole by carrega_dataset, not filled in place. Its codigo, siglaloja and
    ''' address columns feed the file name and the opening records.
    ''' </summary>
    Dim tbLojas As New DataTable
    Dim tbCFOP As New DataTable
    Dim tbStatus As New DataTable
    ''' <summary>
    ''' filtrar_notas and navGerar read the tables "cabec" and "itens" by name. The initial load in
    ''' carrega_dataset supplies them before the first filter clears their rows.
    ''' </summary>
    Dim dsNotas As New DataSet

    ''' <summary>
    ''' If loading fails, the form disposes itself. Otherwise the default range runs from
    ''' primeiro_dia to ultimo_dia of today, and the first store is preselected.
    ''' </summary>
    Private Sub frmSpedNotasEmitidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        ' Row 0 exists here because carrega_dataset returns False when tbLojas is empty.
        LookUpEdit2.EditValue = tbLojas.Rows(0)("codigo")
    End Sub

    ''' <summary>
    ''' Clears the three lookup tables, then replaces them with server results and fetches an
    ''' initial note set. It returns False if any lookup comes back empty or any call throws, and
    ''' binding sources are assigned only on success.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        tbStatus.Rows.Clear()
        tbCFOP.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.carrega_cadastro_query(wn_wregcliente, "select codigo,fantasia,siglaloja,razaonfe,cnpj,ie,cep,tipologradouro,logradouro,numero,bairro,estado,fantasiasped from loja where regime_tributario='N'")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")
                tbCFOP = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                ' Store 0 and today's dates are passed only so dsNotas arrives with its named
                ' tables; the user's filter replaces it later.
                dsNotas = WebServiceLocal.dsNFE_NotasEmitidasSped(wn_wregcliente, 0, Today, Today)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created with New is discarded and replaced by the one
                ' criar_obj_web(0) returns.
                ws = criar_obj_web(0)
                tbLojas = ws.carrega_cadastro_query(wn_wregcliente, "select codigo,fantasia,siglaloja,razaonfe,cnpj,ie,cep,tipologradouro,logradouro,numero,bairro,estado,fantasiasped from loja where regime_tributario='N'")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")
                tbCFOP = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
                dsNotas = ws.dsNFE_NotasEmitidasSped(wn_wregcliente, 0, Today, Today)
            End If
            Call fechar_aguardando()
            ' Or evaluates every tb_Vazia call, and any one empty table rejects the whole load.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbStatus) Or tb_Vazia(tbCFOP) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            LojaBindingSource.DataSource = tbLojas
            NfestatusBindingSource.DataSource = tbStatus
            carrega_dataset = True

        Catch ex As Exception
            ' Closing the waiting indicator before showing the error keeps it from staying open
            ' after a failure.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call filtrar_notas()
    End Sub

    ''' <summary>
    ''' Reads the dates and store from the controls, clears the old rows and replaces dsNotas with
    ''' the server's result. It rebinds the grid to the new "cabec", and navGerar uses whatever this
    ''' call last loaded.
    ''' </summary>
    Public Function filtrar_notas() As Boolean
        Dim wd_emissao1 As Date = dtEmissao1.DateTime
        Dim wd_emissao2 As Date = dtEmissao2.DateTime
        Dim wn_loja As Integer = LookUpEdit2.EditValue

        dsNotas.Tables("cabec").Rows.Clear()
        dsNotas.Tables("itens").Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsNotas = WebServiceLocal.dsNFE_NotasEmitidasSped(wn_wregcliente, wn_loja, wd_emissao1, wd_emissao2)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsNotas = ws.dsNFE_NotasEmitidasSped(wn_wregcliente, wn_loja, wd_emissao1, wd_emissao2)
            End If
            Call fechar_aguardando()
            NfecabecBindingSource.DataSource = dsNotas.Tables("cabec")
            filtrar_notas = True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            filtrar_notas = False
        End Try
    End Function

    ''' <summary>
    ''' Generates the file only when the current filter returned invoices and a folder was chosen.
    ''' The name is folder\siglaloja_start_end.txt, with both dates formatted by data_ddmmaaaa.
    ''' Opening with append False overwrites an existing file of that name. Finally closes the
    ''' writer even if a record writer throws, and the success message is reached only when none
    ''' does.
    ''' </summary>
    Private Sub navGerar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerar.LinkClicked
        Dim wc_arquivo As String
        Dim wc_fantasia As String

        If dsNotas.Tables("cabec").Rows.Count = 0 Then
            Exit Sub
        End If
        ' Clearing SelectedPath first makes a cancelled dialog leave it blank, so the check below
        ' stops generation.
        FolderBrowserDialog1.SelectedPath = ""
        FolderBrowserDialog1.Description = "Selecione a pasta para gerar o arquivo."
        FolderBrowserDialog1.ShowDialog()
        If Trim(FolderBrowserDialog1.SelectedPath) = "" Then
            Exit Sub
        End If
        wc_fantasia = find_dataset(tbLojas, "codigo", "siglaloja", LookUpEdit2.EditValue)
        wc_arquivo = Trim(FolderBrowserDialog1.SelectedPath) & "\" & wc_fantasia & "_" & data_ddmmaaaa(dtEmissao1.DateTime) & "_" & data_ddmmaaaa(dtEmissao2.DateTime) & ".txt"
        file = My.Computer.FileSystem.OpenTextFileWriter(wc_arquivo, False)
        Try
        Dim wn_I As Integer
        Dim wc_ult_ie As String = ""
        ' These fields persist across clicks, so they are reset before each file's records are
        ' counted.
        wn_100tot = 0
        wn_190tot = 0
        wn_totlinhas = 0
        wn_toticms = 0
        'cabec
        Call retornar_cabec()
        For wn_I = 0 To dsNotas.Tables("cabec").Rows.Count - 1
            Dim row As Data.DataRow
            row = dsNotas.Tables("cabec").Rows(wn_I)
            ' Status 3 writes a full C100 followed by its C190 lines, and status 4 writes the
            ' short cancelled C100. Any other status writes nothing and adds to no counter.
            Select Case row("cod_status")
                Case 3
                    Call retornar_c100(wn_I)
                    Call retornar_c190(wn_I)
                Case 4
                    Call retornar_c100_cancelada(wn_I)
            End Select
        Next
        'rodape
        Call retornar_rodape()
        Finally
            file.Close()
        End Try
        mensagem("Atenção!", "Arquivo gerado com sucesso!")
    End Sub

    ''' <summary>
    ''' file is shared by every record writer. wn_100tot counts C100 lines of both kinds, wn_190tot
    ''' counts C190 lines, and wn_totlinhas counts every line written. wn_toticms sums P_icms_valor
    ''' over the C190 lines.
    ''' </summary>
    Dim file As StreamWriter
    Dim wn_100tot As Integer
    Dim wn_190tot As Integer
    Dim wn_totlinhas As Integer
    Dim wn_toticms As Decimal
    ''' <summary>
    ''' Finds the selected store's row by codigo. If none matches, wn_pos stays -1, the Rows(wn_pos)
    ''' reads raise, and generation ends through the caller's Finally. It writes the nine opening
    ''' lines through grava_soma_linha so each one is counted.
    ''' </summary>
    Public Function retornar_cabec() As Boolean
        Dim wn_ie As String = ""
        Dim wn_I As Integer
        Dim wn_pos As Integer = -1

        For wn_I = 0 To tbLojas.Rows.Count - 1
            If tbLojas.Rows(wn_I)("codigo") = LookUpEdit2.EditValue Then
                wn_pos = wn_I
                Exit For
            End If
        Next

        Dim wc_dt1 As String = data_ddmmaaaa(dtEmissao1.DateTime)
        Dim wc_dt2 As String = data_ddmmaaaa(dtEmissao2.DateTime)
        ' Text fields pass through acentos with True, while IE and CEP keep only digits through
        ' retorna_so_numeros.
        Dim wc_razao As String = acentos(tbLojas.Rows(wn_pos)("razaonfe"), True)
        Dim wc_cnpj As String = CNPJSemFormatacao(tbLojas.Rows(wn_pos)("cnpj"))
        Dim wc_estado As String = tbLojas.Rows(wn_pos)("estado")
        Dim wc_ie As String = retorna_so_numeros(tbLojas.Rows(wn_pos)("ie"))
        Dim wc_fantasia As String = acentos(tbLojas.Rows(wn_pos)("fantasiasped"), True)
        Dim wc_cep As String = retorna_so_numeros(tbLojas.Rows(wn_pos)("cep"))
        Dim wc_logradouro As String = acentos(tbLojas.Rows(wn_pos)("tipologradouro") & " " & tbLojas.Rows(wn_pos)("logradouro"), True)
        Dim wc_numero As String = acentos(tbLojas.Rows(wn_pos)("numero"), True)
        Dim wc_bairro As String = acentos(tbLojas.Rows(wn_pos)("bairro"), True)

        Call grava_soma_linha("|0000|013|0|" & wc_dt1 & "|" & wc_dt2 & "|" & wc_razao & "|" & wc_cnpj & "||" & wc_estado & "|" & wc_ie & "|3550308|||A|1|")
        Call grava_soma_linha("|0001|0|")
        Call grava_soma_linha("|0005|" & wc_fantasia & "|" & wc_cep & "|" & wc_logradouro & "|" & wc_numero & "||" & wc_bairro & "|0000000000|||")
        ' Every field here is a literal, and none comes from the selected store.
        Call grava_soma_linha("|0100|MARIA EXEMPLO DA SILVA|00000000000|1SP000000|00000000000000|01000000|RUA EXEMPLO|100||CENTRO|1100000000||contato@contabilidade.example|3550308|")
        Call grava_soma_linha("|0150|" & wc_cnpj & "|" & wc_razao & "|1058|" & wc_cnpj & "||" & wc_ie & "|3550308||" & wc_logradouro & "|" & wc_numero & "||" & wc_bairro & "|")
        ' 6 is the line count of this block: 0000, 0001, 0005, 0100, 0150 and 0990 itself.
        Call grava_soma_linha("|0990|6|")
        Call grava_soma_linha("|B001|1|")
        ' 2 counts B001 and B990.
        Call grava_soma_linha("|B990|2|")
        Call grava_soma_linha("|C001|0|")
        Return True
    End Function

    ''' <summary>
    ''' Writes the closing blocks. It must run after all C records, because C990, the C100/C190
    ''' counts, E110/E116 and 9999 all come from the counters they fill.
    ''' </summary>
    Public Function retornar_rodape() As Boolean
        Dim wc_ie As String = ""
        Dim wn_I As Integer

        Dim wc_dt1 As String = data_ddmmaaaa(dtEmissao1.DateTime)
        Dim wc_dt2 As String = data_ddmmaaaa(dtEmissao2.DateTime)
        ' Mid from position 3 for 6 characters drops the first two; if data_ddmmaaaa yields
        ' ddmmaaaa, this keeps mmaaaa.
        Dim wc_meseano As String = Mid(wc_dt2, 3, 6)
        'c990
        Dim wn_c990 As Integer = wn_100tot + wn_190tot + 2
        Call grava_soma_linha("|C990|" & wn_c990 & "|")
        Call grava_soma_linha("|D001|1|")
        Call grava_soma_linha("|D990|2|")
        Call grava_soma_linha("|E001|0|")
        Call grava_soma_linha("|E100|" & wc_dt1 & "|" & wc_dt2 & "|")
        ' The ICMS total summed from the C190 lines fills three positions, and the rest are fixed
        ' zeros.
        Call grava_soma_linha("|E110|" & decimal_sped(Me.wn_toticms) & "|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|" & decimal_sped(Me.wn_toticms) & "|0,00|" & decimal_sped(Me.wn_toticms) & "|0,00|0,00|")
        Call grava_soma_linha("|E116|000|" & decimal_sped(Me.wn_toticms) & "|" & wc_dt2 & "|046-2|||||" & wc_meseano & "|")
        Call grava_soma_linha("|E200|SP|" & wc_dt1 & "|" & wc_dt2 & "|")
        Call grava_soma_linha("|E210|0|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|0,00|")
        ' 7 counts E001, E100, E110, E116, E200, E210 and E990.
        Call grava_soma_linha("|E990|7|")
        Call grava_soma_linha("|G001|1|")
        Call grava_soma_linha("|G990|2|")
        Call grava_soma_linha("|H001|1|")
        Call grava_soma_linha("|H990|2|")
        Call grava_soma_linha("|K001|1|")
        Call grava_soma_linha("|K990|2|")
        Call grava_soma_linha("|1001|0|")
        Call grava_soma_linha("|1010|N|N|N|N|N|N|N|N|N|N|N|N|")
        ' 3 counts 1001, 1010 and 1990.
        Call grava_soma_linha("|1990|3|")
        Call grava_soma_linha("|9001|0|")
        Call grava_soma_linha("|9900|0000|1|")
        Call grava_soma_linha("|9900|0001|1|")
        Call grava_soma_linha("|9900|0005|1|")
        Call grava_soma_linha("|9900|0100|1|")
        Call grava_soma_linha("|9900|0150|1|")
        Call grava_soma_linha("|9900|0990|1|")
        Call grava_soma_linha("|9900|B001|1|")
        Call grava_soma_linha("|9900|B990|1|")
        Call grava_soma_linha("|9900|C001|1|")
        ' Both counters include cancelled C100 lines and every per-item C190 line written.
        Call grava_soma_linha("|9900|C100|" & wn_100tot & "|")
        Call grava_soma_linha("|9900|C190|" & wn_190tot & "|")
        Call grava_soma_linha("|9900|C990|1|")
        Call grava_soma_linha("|9900|D001|1|")
        Call grava_soma_linha("|9900|D990|1|")
        Call grava_soma_linha("|9900|E001|1|")
        Call grava_soma_linha("|9900|E100|1|")
        Call grava_soma_linha("|9900|E110|1|")
        Call grava_soma_linha("|9900|E116|1|")
        Call grava_soma_linha("|9900|E200|1|")
        Call grava_soma_linha("|9900|E210|1|")
        Call grava_soma_linha("|9900|E990|1|")
        Call grava_soma_linha("|9900|G001|1|")
        Call grava_soma_linha("|9900|G990|1|")
        Call grava_soma_linha("|9900|H001|1|")
        Call grava_soma_linha("|9900|H990|1|")
        Call grava_soma_linha("|9900|1001|1|")
        Call grava_soma_linha("|9900|1010|1|")
        Call grava_soma_linha("|9900|1990|1|")
        Call grava_soma_linha("|9900|K001|1|")
        Call grava_soma_linha("|9900|K990|1|")
        Call grava_soma_linha("|9900|9001|1|")
        ' 34 is the number of 9900 lines, this one included.
        Call grava_soma_linha("|9900|9900|34|")
        Call grava_soma_linha("|9900|9990|1|")
        Call grava_soma_linha("|9900|9999|1|")
        ' 37 counts 9001, the 34 9900 lines, 9990 and 9999.
        Call grava_soma_linha("|9990|37|")
        ' The counter is incremented before writing so 9999 includes itself, and it is written
        ' directly to avoid a second increment. The total is 65 plus the C100 and C190 counts, so
        ' 6 and 10 give 81.
        wn_totlinhas += 1
        file.WriteLine("|9999|" & wn_totlinhas & "|")
        Return True
    End Function

    ''' <summary>
    ''' Writes one line and counts it. Every counted line except C100, C190 and 9999 goes through
    ''' here.
    ''' </summary>
    Public Function grava_soma_linha(ByVal wc_texto As String) As Boolean
        file.WriteLine(wc_texto)
        wn_totlinhas += 1
        Return True
    End Function

    ''' <summary>
    ''' Builds one C100 from cabec row x and writes it directly, adding to wn_100tot and
    ''' wn_totlinhas itself.
    ''' </summary>
    Public Function retornar_c100(x As Integer) As String
        Dim wc_texto As String = ""
        ' The CFOP's entrada flag picks "0" when true and "1" otherwise.
        Dim wl_entrada As Boolean = find_dataset_boolean(tbCFOP, "codigo", "entrada", dsNotas.Tables("cabec").Rows(x)("cod_cfop"))
        wc_texto = "|C100"
        wc_texto &= "|" & IIf(wl_entrada, "0", "1")
        wc_texto &= "|0"
        ' An empty d_cnpj selects the CPF digits, otherwise the unformatted CNPJ. IIf evaluates
        ' both arguments, so both conversions run on every row.
        wc_texto &= "|" & IIf(dsNotas.Tables("cabec").Rows(x)("d_cnpj") = "",
                              retorna_so_numeros(dsNotas.Tables("cabec").Rows(x)("d_cpf")),
                              CNPJSemFormatacao(dsNotas.Tables("cabec").Rows(x)("d_cnpj")))
        wc_texto &= "|55"
        wc_texto &= "|00"
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("serie")
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("nota")
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("chaveacesso")
        ' dtemissao is written twice, into two consecutive fields.
        wc_texto &= "|" & data_ddmmaaaa(dsNotas.Tables("cabec").Rows(x)("dtemissao"))
        wc_texto &= "|" & data_ddmmaaaa(dsNotas.Tables("cabec").Rows(x)("dtemissao"))
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_nota"))
        wc_texto &= "|2"
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_desconto"))
        wc_texto &= "|0,00"
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_produtos"))
        wc_texto &= "|9"
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_frete"))
        wc_texto &= "|0,00"
        wc_texto &= "|0,00"
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_bc"))
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_icms"))
        wc_texto &= "|0,00"
        wc_texto &= "|0,00"
        wc_texto &= "|0,00"
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_pis"))
        wc_texto &= "|" & decimal_sped(dsNotas.Tables("cabec").Rows(x)("tot_cofins"))
        wc_texto &= "|0,00"
        wc_texto &= "|0,00"
        wc_texto &= "|"
        file.WriteLine(wc_texto)
        Me.wn_100tot += 1
        wn_totlinhas += 1
        Return wc_texto
    End Function

    ''' <summary>
    ''' A cancelled note carries only series, number and access key, with the remaining fields left
    ''' empty. It still counts toward wn_100tot, and its values never reach the ICMS total.
    ''' </summary>
    Public Function retornar_c100_cancelada(x As Integer) As String
        Dim wc_texto As String = ""
        wc_texto = "|C100|1|0||55|02"
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("serie")
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("nota")
        wc_texto &= "|" & dsNotas.Tables("cabec").Rows(x)("chaveacesso")
        wc_texto &= "|||||||||||||||||||||"
        file.WriteLine(wc_texto)
        Me.wn_100tot += 1
        wn_totlinhas += 1
        Return wc_texto
    End Function

    ''' <summary>
    ''' Scans every itens row for each note and writes one C190 per item whose cod_cabec matches the
    ''' note's codigo, so items are not grouped. Each match adds its P_icms_valor to wn_toticms,
    ''' which retornar_rodape reads. The returned string stays empty, and output goes only to the
    ''' file.
    ''' </summary>
    Public Function retornar_c190(x As Integer) As String
        Dim wc_texto As String = ""
        Dim wc_rel As String = ""
        Dim wn_I As Integer
        For wn_I = 0 To dsNotas.Tables("itens").Rows.Count - 1
            Dim row As Data.DataRow
            row = dsNotas.Tables("itens").Rows(wn_I)
            If row("cod_cabec") = dsNotas.Tables("cabec").Rows(x)("codigo") Then
                wc_rel = "|C190"
                ' The CST value is written with a leading "0".
                wc_rel &= "|0" & row("P_icms_cst")
                wc_rel &= "|" & dsNotas.Tables("cabec").Rows(x)("cod_cfop")
                wc_rel &= "|" & decimal_sped(row("P_icms_aliquota"))
                wc_rel &= "|" & decimal_sped(row("totalproduto"))
                wc_rel &= "|" & decimal_sped(row("baseicmstotal"))
                wc_rel &= "|" & decimal_sped(row("P_icms_valor"))
                wc_rel &= "|0,00"
                wc_rel &= "|0,00"
                ' This field is the product total minus the ICMS base. For example, 100 and 80
                ' give 20,00.
                wc_rel &= "|" & decimal_sped(row("totalproduto") - row("baseicmstotal"))
                wc_rel &= "|0,00"
                wc_rel &= "||"
                file.WriteLine(wc_rel)
                Me.wn_190tot += 1
                wn_totlinhas += 1
                wn_toticms += row("P_icms_valor")
            End If
        Next
        Return wc_texto
    End Function
    ''' <summary>
    ''' Formats with 2 decimals, a leading zero, no parentheses and no digit grouping. The decimal
    ''' separator comes from the current culture, so under a comma culture 1234.5 gives "1234,50",
    ''' matching the literal "0,00" fields.
    ''' </summary>
    Public Function decimal_sped(wn_valor As Decimal) As String
        Dim wc_texto As String = ""
        wc_texto = FormatNumber(wn_valor, 2, TriState.True, TriState.False, TriState.False)
        wc_texto = Trim(wc_texto)
        Return wc_texto
    End Function

    ''' <summary>
    ''' Closes the form by disposing it.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
