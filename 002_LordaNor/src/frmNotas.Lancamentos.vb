Partial Public Class frmNotas

    ''' <summary>
    ''' Builds the filter ranges, asks the server for the matching entries and rebinds the grid to
    ''' the returned table.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Each filter that is off is sent as the widest range.
        Dim wn_codfor1 As Integer = 0
        Dim wn_codfor2 As Integer = 999999999
        Dim wn_codgrupo1 As Integer = 0
        Dim wn_codgrupo2 As Integer = 999999999
        Dim wd_inicio As Date = "01/01/1980"
        Dim wd_final As Date = New Date(2075, 12, 31)

        ' A radio value of 1 turns a filter on. Any other value keeps the widest range set above.
        If radioFornecedor.EditValue = 1 Then
            ' A blank label or a zero code both mean no supplier was chosen, so the search stops.
            If lblFornecedor.Text = "" Or stFornecedor.codigo = 0 Then
                mensagem("Atenção!", "Selecione o fornecedor.")
                Exit Sub
            End If
            wn_codfor1 = stFornecedor.codigo
            wn_codfor2 = stFornecedor.codigo
        End If
        If radioGrupo.EditValue = 1 Then
            ' An active group filter narrows the range to one code, for example 5 to 5. lookGrupo
            ' must hold a numeric value here.
            wn_codgrupo1 = lookGrupo.EditValue
            wn_codgrupo2 = lookGrupo.EditValue
        End If
        If radioEmissao.EditValue = 1 Then
            ' data_sem_hora drops the time part, so both ends are compared as whole days.
            wd_inicio = data_sem_hora(dtEmissao1.DateTime)
            wd_final = data_sem_hora(dtEmissao2.DateTime)
        End If

        ' The old rows are cleared first, so a failed query leaves the list empty rather than
        ' stale.
        tbCPNota.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCPNota = WebServiceLocal.dsPagar_consulta_cnota_filtros(wn_wregcliente, Trim(txtNota.Text), wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_inicio, wd_final)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbCPNota = svc.dsPagar_consulta_cnota_filtros(wn_wregcliente, Trim(txtNota.Text), wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_inicio, wd_final)
            End If
            fechar_aguardando()
            ' The binding is reset because tbCPNota now refers to the table returned by the
            ' service.
            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry screen for a new entry (codigo 0) or for the focused one.
    ''' </summary>
    Sub abrir_lancamento(wn_codnota As Integer, wn_opcao As Integer)
        ' The entry screen reads its whole setup from the shared stPagarNota, so every field is
        ' set before the form is rebuilt.
        stPagarNota.codnota = wn_codnota
        stPagarNota.opcao_lancamento = wn_opcao
        stPagarNota.leituraXML = False
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name
        stPagarNota.confirma = False
        frmNotasLancar.Dispose()
        frmNotasLancar.ShowDialog()
        ' A reload happens only when the dialog set confirma and left a nonzero codnota, which is
        ' then passed to carrega_lancamento.
        If stPagarNota.confirma And stPagarNota.codnota <> "0" Then carrega_lancamento(stPagarNota.codnota)
    End Sub

    Private Sub cmdNovo1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo1.ItemClick
        ' Option 1 with code 0 opens a blank entry.
        abrir_lancamento(0, 1)
    End Sub

    Private Sub cmdNovo2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo2.ItemClick
        abrir_parcela_unica(2)
    End Sub

    Private Sub cmdNovo3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo3.ItemClick
        abrir_parcela_unica(3)
    End Sub

    ''' <summary>
    ''' A single instalment: the supplier is chosen first, then the entry is typed in frmNotasLancarPaga,
    ''' which leaves it open (opção 2, Parcela Única em Aberto) or pays it (opção 3, Parcela Única Paga).
    ''' </summary>
    Sub abrir_parcela_unica(wn_opcao As Integer)
        ' The supplier dialog runs in select-only mode. If it is cancelled, frmNotasLancarPaga is
        ' never opened.
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.somenteselecionar = True
        stFornecedor.nomeform = Me.Name
        frmFornecedor.ShowDialog()
        If Not stFornecedor.confirma Then Exit Sub
        stPagarNota.opcao_lancamento = wn_opcao
        stPagarNota.confirma = False
        frmNotasLancarPaga.Dispose()
        frmNotasLancarPaga.ShowDialog()
    End Sub

    Private Sub cmdNovo5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo5.ItemClick
        ' The import continues only when stPagarNota.xml reads "ok" after the dialog.
        ' tbRepositorioDup and tbRepositorioCabec are then read as filled.
        frmCP_InformarChaveRepositorio.Dispose()
        frmCP_InformarChaveRepositorio.ShowDialog()
        If stPagarNota.xml <> "ok" Then Exit Sub
        ' The note found by its key goes on to the entry screen as an XML note does; the repository keeps its net value, discount and due dates.
        Dim tbDup As DataTable = tabela_duplicatas()
        For Each dr As DataRow In tbRepositorioDup.Rows
            ' Appending "" turns a DBNull instalment number into an empty string. The cost centre
            ' starts at 0.
            tbDup.Rows.Add(dr("ndup") & "", CDate(dr("dvenc")), CDec(dr("vdup")), 0)
        Next
        With tbRepositorioCabec.Rows(0)
            ' A null discount counts as 0. The gross value is rebuilt as net plus discount:
            ' valornf 900 and vdesc 100 give a gross of 1000, a discount of 100 and a value of
            ' 900.
            Dim wn_desconto As Decimal = If(IsDBNull(.Item("vdesc")), 0D, CDec(.Item("vdesc")))
            lancar_nota(.Item("cnpj") & "", .Item("cnpjdestino") & "", CDate(.Item("emissaonf")).Date, .Item("numeronf") & "", CDec(.Item("valornf")) + wn_desconto, wn_desconto, CDec(.Item("valornf")), .Item("chaveacessonfe") & "", tbDup)
        End With
    End Sub

    Private Sub cmdEditarLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarLancamento.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' The supplier code is stored before the screen opens, and option 0 opens the existing
        ' entry by its code.
        stPagarNota.codigofornecedor = tbCPNota.Rows(wn_linhadev(GridView1))("cod_fornecedor")
        abrir_lancamento(tbCPNota.Rows(wn_linhadev(GridView1))("codigo"), 0)
    End Sub

    Private Sub cmdClonar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClonar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' The clone screen gets the focused entry's code through stPagarNota. This list is not
        ' reloaded afterwards.
        stPagarNota.codnota = tbCPNota.Rows(wn_linhadev(GridView1))("codigo")
        frmNotasClonar.Dispose()
        frmNotasClonar.ShowDialog()
    End Sub

    Private Sub cmdVerPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerPedidos.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        frmNotasVerPedido.Dispose()
        frmNotasVerPedido.ShowDialog()
    End Sub

    Private Sub cmdArquivoDigital_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdArquivoDigital.ItemClick
        ' The folder configuration is checked and must be set before the row is checked.
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_docpagar = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de Contas à Pagar, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If
        If Not linha_valida(GridView1) Then Exit Sub
        With tbCPNota.Rows(wn_linhadev(GridView1))
            ' The focused entry's details are copied for the digital-file screen. Appending ""
            ' turns null descriptions into empty strings.
            stPagarNota.codnota = .Item("codigo")
            stPagarNota.dtemissao = .Item("dtemissao")
            stPagarNota.fornecedor = .Item("fornecedor_descricao") & ""
            stPagarNota.grupo = .Item("grupo_descricao") & ""
            stPagarNota.subgrupo = .Item("subgrupo_descricao") & ""
            stPagarNota.valor = .Item("vlliquido")
        End With
        stDigital.so_exibir = False
        stDigital.pagar_ou_funcionario = "P"
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' An empty list prints nothing.
        If tbCPNota.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Lançamentos de Contas a Pagar", True)
    End Sub

    Private Sub cmdPedidoCompra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPedidoCompra.ItemClick
        ' Lists the entries linked to the purchase order typed in the dialog.
        wl_confirma = False
        frmNotasBuscarPedido.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Unlike the filtered search, the table is not cleared first, so a failure leaves
                ' the previous list on screen.
                tbCPNota = WebServiceLocal.dsPagar_consulta_cnota_pedcompra(wn_wregcliente, stPedido.codigopedido)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbCPNota = svc.dsPagar_consulta_cnota_pedcompra(wn_wregcliente, stPedido.codigopedido)
            End If
            fechar_aguardando()
            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdNovo4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo4.ItemClick
        ' The result of the check is ignored here. An empty XML folder falls back to "C:".
        verifica_nomes_pastas_digitais()
        If stDigital.xmlpagar = "" Then stDigital.xmlpagar = "C:"
        OpenFileDialog1.InitialDirectory = stDigital.xmlpagar
        OpenFileDialog1.FileName = "*.XML"
        OpenFileDialog1.ShowDialog()
        ' The preset pattern left in FileName means no file was picked.
        If OpenFileDialog1.FileName = "" Or OpenFileDialog1.FileName = "*.XML" Then Exit Sub
        ' UCase makes the extension check case-insensitive, so ".xml" is accepted.
        If UCase(System.IO.Path.GetExtension(OpenFileDialog1.FileName)) <> ".XML" Then
            mensagem("Atenção!", "Tipo de Arquivo inválido.")
            Exit Sub
        End If
        lancar_xml(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Reads a supplier NF-e file and hands its header, totals and instalments to lancar_nota.
    ''' </summary>
    Function lancar_xml(wc_arquivo As String) As Boolean
        Dim ds As DataSet
        Try
            ' A read failure shows the exception text and returns False without opening anything.
            ds = NFeRotinas.ler_xml_nfe(wc_arquivo)
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        ' All five sections must be present, or the file is rejected.
        For Each wc_tabela As String In {"infNFe", "ide", "emit", "dest", "ICMSTot"}
            If Not ds.Tables.Contains(wc_tabela) Then
                mensagem("Atenção!", "Arquivo não é um XML de NF-e válido.")
                Return False
            End If
        Next
        If Not ds.Tables("emit").Columns.Contains("CNPJ") Then
            mensagem("Atenção!", "Emitente da NF-e não possui CNPJ.")
            Return False
        End If

        Dim wc_cnpj As String = retorna_cnpj_padrao(ds.Tables("emit").Rows(0)("CNPJ"))
        Dim wc_cnpjdestino As String = ""
        ' When the recipient has no CNPJ column, an empty string is sent for the cost-centre
        ' lookup.
        If ds.Tables("dest").Columns.Contains("CNPJ") Then wc_cnpjdestino = retorna_cnpj_padrao(ds.Tables("dest").Rows(0)("CNPJ"))
        Dim wc_chave As String = ds.Tables("infNFe").Rows(0)("Id") & ""
        ' An Id of exactly 47 characters keeps the 44 characters starting at position 4. Ids of
        ' any other length are kept whole.
        If Len(wc_chave) = 47 Then wc_chave = Mid(wc_chave, 4, 44)
        Dim tbDup As DataTable = tabela_duplicatas()
        ' The instalment section is optional. Without it, the entry screen receives an empty dup
        ' table.
        If ds.Tables.Contains("dup") Then
            For Each dr As DataRow In ds.Tables("dup").Rows
                ' Val reads only a period as the decimal separator, so "150.75" becomes 150.75
                ' whatever the machine's locale.
                tbDup.Rows.Add(dr("nDup") & "", CDate(dr("dVenc")), CDec(Val(dr("vDup"))), 0)
            Next
        End If
        Dim drTot As DataRow = ds.Tables("ICMSTot").Rows(0)
        ' The first 10 characters of dhEmi are taken as the date. vProd, vDesc and vNF become the
        ' gross, discount and net values.
        Return lancar_nota(wc_cnpj, wc_cnpjdestino, CDate(Mid(ds.Tables("ide").Rows(0)("dhEmi"), 1, 10)), ds.Tables("ide").Rows(0)("nNF") & "",
                           CDec(Val(drTot("vProd"))), CDec(Val(drTot("vDesc"))), CDec(Val(drTot("vNF"))), wc_chave, tbDup)
    End Function

    ' The instalments (dup) of a supplier note, as frmNotasLancar reads them.
    Function tabela_duplicatas() As DataTable
        ' The column order matches the positional Rows.Add calls in lancar_xml and
        ' cmdNovo5_ItemClick.
        Dim tb As New DataTable("dup")
        tb.Columns.Add("duplicata", GetType(String))
        tb.Columns.Add("vencimento", GetType(Date))
        tb.Columns.Add("valor", GetType(Decimal))
        tb.Columns.Add("cod_cc", GetType(Integer))
        Return tb
    End Function

    ''' <summary>
    ''' Finds the supplier by the issuer's CNPJ, fills dsXMLNF (cabec and dup) and opens the entry screen
    ''' filled from the note, read from its XML file or from the NF-e repository.
    ''' </summary>
    Function lancar_nota(wc_cnpj As String, wc_cnpjdestino As String, wd_emissao As Date, wc_numero As String, wn_bruto As Decimal, wn_desconto As Decimal, wn_valor As Decimal, wc_chave As String, tbDup As DataTable) As Boolean
        ' Describes a query on fornecedor_endereco joined to fornecedor, filtered by the issuer's
        ' CNPJ and ordered by trade name.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "fornecedor_endereco", "fornecedor_endereco", 0)
        tabelas_SELECT_inserircampos(campos, "fornecedor_endereco", "fornecedor_endereco.cod_fornecedor")
        tabelas_SELECT_inserircampos(campos, "fornecedor_endereco", "fornecedor.fantasia")
        tabelas_SELECT_inserirjoin(join, "fornecedor_endereco", "inner join fornecedor on fornecedor_endereco.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirwhere(where, "fornecedor_endereco", "fornecedor_endereco.cnpj", "String", 0, Today, wc_cnpj, 0, False, "=")
        tabelas_SELECT_inserirorder(order, "fornecedor_endereco", "fornecedor.fantasia")

        ' Both lookups share one Try, so a failure in either one aborts the import.
        Dim wn_centrocusto As Integer = 0
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbBuscaFornecedor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                wn_centrocusto = WebServiceLocal.dsPagar_XMLCentroCusto(wn_wregcliente, wc_cnpjdestino)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbBuscaFornecedor = svc.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                wn_centrocusto = svc.dsPagar_XMLCentroCusto(wn_wregcliente, wc_cnpjdestino)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        ' Reset first, so leaving the selection dialog unconfirmed returns False.
        stFornecedor.confirma = False
        Select Case tbBuscaFornecedor.Rows.Count
            Case 0
                mensagem("Atenção!", "Nenhum fornecedor cadastrado com o CNPJ " & wc_cnpj & ".")
                Return False
            Case 1
                stFornecedor.confirma = True
                stFornecedor.codigo = tbBuscaFornecedor.Rows(0)("cod_fornecedor")
                stFornecedor.fantasia = tbBuscaFornecedor.Rows(0)("fantasia") & ""
            ' frmSelecionaFornecedorXML is expected to set stFornecedor.confirma and codigo.
            Case Else
                ' Several suppliers share the CNPJ: the user picks one.
                frmSelecionaFornecedorXML.ShowDialog()
        End Select
        If Not stFornecedor.confirma Then Return False

        ' A new DataSet is built on every import. Both callers build tbDup fresh, so it belongs to
        ' no other DataSet when it is added.
        dsXMLNF = New DataSet
        With dsXMLNF.Tables.Add("cabec")
            .Columns.Add("emissao", GetType(Date))
            .Columns.Add("numeronota", GetType(String))
            .Columns.Add("centrocusto", GetType(Integer))
            .Columns.Add("valorbruto", GetType(Decimal))
            .Columns.Add("desconto", GetType(Decimal))
            .Columns.Add("valor", GetType(Decimal))
            .Columns.Add("chave", GetType(String))
            .Columns.Add("cnpj", GetType(String))
            .Rows.Add(wd_emissao, wc_numero, wn_centrocusto, wn_bruto, wn_desconto, wn_valor, wc_chave, wc_cnpj)
        End With
        dsXMLNF.Tables.Add(tbDup)

        ' Code 0 with leituraXML True makes the entry screen start from dsXMLNF. The flag is set
        ' back to False after the dialog.
        stPagarNota.codnota = 0
        stPagarNota.codigofornecedor = stFornecedor.codigo
        stPagarNota.leituraXML = True
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name
        stPagarNota.confirma = False
        frmNotasLancar.Dispose()
        frmNotasLancar.ShowDialog()
        stPagarNota.leituraXML = False
        If stPagarNota.confirma And stPagarNota.codnota <> "0" Then carrega_lancamento(stPagarNota.codnota)
        ' True means the entry screen was reached, even if the user closed it without saving.
        Return True
    End Function

End Class
