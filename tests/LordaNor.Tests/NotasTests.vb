' NF-e panel and payables screens and other forms, through their own code against the SQL Server stand-in.
Imports LordaNor

Public Class NotasTests

    Public Sub New()
        ' pt-BR makes number and date text use commas and day-first dates, which the certificate
        ' and price assertions rely on.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        ' The screen size the start takes from the monitor.
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    ' Answers Sim/Ok to the program's dialogs and hands every other form that opens to wp_outro.
    Private Function responder_dialogos(Optional wp_outro As Action(Of System.Windows.Forms.Form) = Nothing) As System.Windows.Forms.Timer
        ' A WinForms timer ticks on the UI thread's message loop. Its ticks only run while
        ' something pumps messages, such as a modal ShowDialog inside a PerformClick, and that is
        ' when the dialogs need answering.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied to a list first, because answering or
                                ' disposing a form inside the loop would change the collection
                                ' being enumerated.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then
                                        CType(frm, frmConfirma).cmdSim.PerformClick()
                                    ElseIf TypeOf frm Is frmMensagem Then
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    ElseIf wp_outro IsNot Nothing AndAlso frm.Modal AndAlso frm.Visible AndAlso Not carregando() Then
                                        wp_outro(frm)
                                    End If
                                Next
                            End Sub
        tm.Start()
        ' The caller disposes the timer through Using, which stops it once the clicked action
        ' returns.
        Return tm
    End Function

    ' True while a screen's Load is still running: its wait window pumps messages, and a screen closed then cannot be shown.
    Private Function carregando() As Boolean
        ' Every frame on the current stack is checked for a method named OnLoad. A tick nested
        ' inside a Load's message pumping therefore reports True.
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod().Name = "OnLoad")
    End Function

    Private Function consulta(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' Used right after an insert, it returns the new row's code as long as no other insert
        ' into that table comes in between.
        Return consulta("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' A supplier NF-e as the tax authority returns it, with two instalments.
    Private Function xml_nfe(wc_chave As String, wc_cnpjemit As String, wc_cnpjdest As String) As String
        Dim arq As String = IO.Path.Combine(IO.Path.GetTempPath(), "nfe" & wc_chave & ".xml")
        ' 10 × 100 = 1000 in products, less 50 discount, gives 950. Two dups of 475 add up to the
        ' same 950.
        IO.File.WriteAllText(arq,
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe" & wc_chave & """ versao=""4.00"">" &
            "<ide><nNF>4521</nNF><serie>1</serie><dhEmi>2026-11-03T10:15:00-03:00</dhEmi></ide>" &
            "<emit><CNPJ>" & wc_cnpjemit & "</CNPJ><xNome>CALCADOS TESTE LTDA</xNome><enderEmit><xLgr>RUA DAS FLORES</xLgr><nro>10</nro><xBairro>CENTRO</xBairro><cMun>3550308</cMun><xMun>SAO PAULO</xMun><UF>SP</UF><CEP>01001000</CEP></enderEmit><IE>111222333</IE></emit>" &
            "<dest><CNPJ>" & wc_cnpjdest & "</CNPJ></dest>" &
            "<det nItem=""1""><prod><cProd>REF10</cProd><cEAN>SEM GTIN</cEAN><xProd>TENIS TESTE</xProd><NCM>64041100</NCM><qCom>10.0000</qCom><vUnCom>100.00</vUnCom></prod><imposto><ICMS><ICMS00><vICMS>12.00</vICMS></ICMS00></ICMS></imposto></det>" &
            "<total><ICMSTot><vICMS>120.00</vICMS><vProd>1000.00</vProd><vDesc>50.00</vDesc><vPIS>6.50</vPIS><vCOFINS>30.00</vCOFINS><vNF>950.00</vNF></ICMSTot></total>" &
            "<cobr><dup><nDup>001</nDup><dVenc>2026-12-03</dVenc><vDup>475.00</vDup></dup><dup><nDup>002</nDup><dVenc>2027-01-03</dVenc><vDup>475.00</vDup></dup></cobr>" &
            "</infNFe></NFe></nfeProc>")
        Return arq
    End Function

    Private Function chave_nova() As String
        ' 25 fixed characters, 9 time digits padded to 10, then 9 more: 44 characters. No check
        ' digit is computed, and keys differ from one millisecond to the next.
        Return "3526111234567800019555001" & Format(Now, "HHmmssfff").PadLeft(10, "0"c) & "123456789"
    End Function

    <Fact>
    Public Sub Nota_provisoria_abre_a_nota_sem_numeracao()
        ' The statuses are inserted only when nfe_status is empty, so a database that already has
        ' rows keeps its own.
        If consulta("select codigo from nfe_status").Rows.Count = 0 Then
            consulta("insert into nfe_status (codigo, descricao) values (2, 'PRONTA')")
            consulta("insert into nfe_status (codigo, descricao) values (3, 'EMITIDA')")
        End If
        ' CFOP 5949 is added with its tax columns only if it is missing, so reruns do not fail on
        ' a duplicate code.
        If consulta("select codigo from nfe_cfop where codigo=5949").Rows.Count = 0 Then consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
            "values (5949, 'OUTRAS SAIDAS', 'OUTRAS SAIDAS', 0, 0, '41', '', 0, '53', 0, '07', 0, '07', 1, 0, '', '', '', '')")
        ' Loja 1 as the issuer screen (frmNFE_emissornovo) saves it: NF-e name and tax regime.
        consulta("update loja set razaonfe='LOJA 1', cod_regime=3 where codigo=1")
        Dim wc_operacao As String = ""
        Using frm As New frmNFE_Painel
            frm.Show()
            ' The issuer and CFOP lists are answered as if a row were chosen; the note screen records what it was opened for.
            Using tm = responder_dialogos(Sub(f)
                                              If TypeOf f Is frmNFE_emissorlista Or TypeOf f Is frmNFE_cfop Then
                                                  stNFE.codemissor = 1
                                                  stNFE.codcfop = 5949
                                                  stNFE.confirma = True
                                                  f.Dispose()
                                              ElseIf TypeOf f Is frmNFE_Nota Then
                                                  ' The three values are concatenated, e.g. "X", 0 and
                                                  ' 0 give "X00", so one string checks the operation
                                                  ' and that neither a code nor a number was assigned.
                                                  wc_operacao = stNFE.operacao & stNFE.codnota & stNFE.numeronota
                                                  f.Dispose()
                                              End If
                                          End Sub)
                ' PerformClick runs the whole modal chain synchronously, while the timer answers
                ' each dialog as it pumps.
                frm.cmdProvisoria.PerformClick()
            End Using
        End Using
        Assert.Equal("X00", wc_operacao)
    End Sub

    ' The payables screen loads groups, yes/no statuses and cost centres before it opens.
    Private Sub tabelas_de_contas_a_pagar()
        ' One group is inserted, with the next free ordem, only when cp_grupo is empty.
        If consulta("select codigo from cp_grupo").Rows.Count = 0 Then consulta("insert into cp_grupo (descricao, ativo, ordem) values ('GRUPO NOTAS', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
    End Sub

    <Fact>
    Public Sub Lancamento_por_XML_abre_o_lancamento_com_os_dados_da_nota()
        tabelas_de_contas_a_pagar()
        ' CNPJs of this run only, so exactly one store and one supplier have them.
        Dim wc_cnpjloja As String = "98" & Format(Now, "HHmmssfff") & "000"
        consulta("insert into loja (fantasia, cnpj, ativo) values ('LOJA XML', '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpjloja) & "', 1)")
        ' The cost centre belongs to that store. The assertion on centrocusto expects the XML's
        ' recipient to lead to it.
        consulta("insert into cp_ccusto (descricao, cod_loja, ativo) values ('CC LOJA XML', " & ultimo_codigo("loja") & ", 1)")
        Dim wn_ccusto As Integer = ultimo_codigo("cp_ccusto")
        consulta("insert into fornecedor (fantasia, razao) values ('CALCADOS XML', 'CALCADOS TESTE LTDA')")
        Dim wn_fornecedor As Integer = ultimo_codigo("fornecedor")
        Dim wc_cnpj As String = "12" & Format(Now, "HHmmssfff") & "000"
        Dim wc_cnpjformatado As String = RotinasNFE.retorna_cnpj_padrao(wc_cnpj)
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj, razao) values (" & wn_fornecedor & ", '" & wc_cnpjformatado & "', 'CALCADOS TESTE LTDA')")
        Dim arq As String = xml_nfe(chave_nova(), wc_cnpj, wc_cnpjloja)

        Dim wl_xml As Boolean = False
        ' The entry screen reads the XML from the program's own frmNotas.
        Using frm = LordaNor.My.MyProject.Forms.frmNotas
            frm.Show()
            Using tm = responder_dialogos(Sub(f)
                                              ' leituraXML is read when the entry screen appears.
                                              ' The form is then disposed so lancar_xml can
                                              ' return.
                                              If TypeOf f Is frmNotasLancar Then wl_xml = stPagarNota.leituraXML
                                              f.Dispose()
                                          End Sub)
                Assert.True(frm.lancar_xml(arq))
            End Using
            Assert.True(wl_xml)
            Assert.Equal(wn_fornecedor, stPagarNota.codigofornecedor)
            ' From the XML: number "4521", gross 1000, net 950 after the 50 discount. The supplier
            ' is found by the bare emitter digits against the formatted CNPJ.
            With frm.dsXMLNF.Tables("cabec").Rows(0)
                Assert.Equal("4521", .Item("numeronota"))
                Assert.Equal(New Date(2026, 11, 3), CDate(.Item("emissao")))
                Assert.Equal(wn_ccusto, CInt(.Item("centrocusto")))
                Assert.Equal(1000D, CDec(.Item("valorbruto")))
                Assert.Equal(950D, CDec(.Item("valor")))
                Assert.Equal(wc_cnpjformatado, .Item("cnpj"))
            End With
            Assert.Equal(2, frm.dsXMLNF.Tables("dup").Rows.Count)
            Assert.Equal(475D, CDec(frm.dsXMLNF.Tables("dup").Rows(1)("valor")))
        End Using
    End Sub

    <Fact>
    Public Sub Lancamento_por_XML_de_fornecedor_sem_cadastro_nao_abre()
        tabelas_de_contas_a_pagar()
        ' An emitter CNPJ of this run that no supplier has, so lancar_xml returns False and the
        ' entry screen never opens.
        Dim arq As String = xml_nfe(chave_nova(), "13" & Format(Now, "HHmmssfff") & "000", "98765432000198")
        Dim wl_abriu As Boolean = False
        Using frm As New frmNotas
            frm.Show()
            Using tm = responder_dialogos(Sub(f)
                                              If TypeOf f Is frmNotasLancar Then wl_abriu = True
                                              f.Dispose()
                                          End Sub)
                Assert.False(frm.lancar_xml(arq))
            End Using
        End Using
        Assert.False(wl_abriu)
    End Sub

    <Fact>
    Public Sub Preco_da_cor_alterado_nos_itens_do_pedido_de_compra()
        ' desc1 of 10 with the other discounts at zero gives the 10% that calcCusto takes off
        ' below.
        consulta("insert into pedcompra (codigopedido, desc1, desc2, desc3, desc4, desc5) values ('AJ1', 10, 0, 0, 0, 0)")
        Dim wn_pedido As Integer = ultimo_codigo("pedcompra")
        For Each wc_item As String In {"(501, 2, 80, 72, 150, 0)", "(501, 3, 80, 72, 150, 0)", "(502, 1, 90, 81, 160, 0)"}
            ' Substring(1) drops each item's leading "(", since the statement already opened the
            ' values list. The item's ")" then closes it.
            consulta("insert into pedcompra_item (cod_pedcompra, cod_modelocor, qtde, precocustobruto, precocusto, precovenda, precocompraparcelado) values (" & wn_pedido & ", " & wc_item.Substring(1))
        Next
        ' The price form works on this default-instance table, so it is loaded with the order's
        ' items before the form is created.
        LordaNor.My.MyProject.Forms.frmPedidoCompraAjustes.tbPedcompra_item_ajustes = consulta("select * from pedcompra_item where cod_pedcompra=" & wn_pedido)
        stPedido.codigo = wn_pedido
        stModeloCor.cod_modelocor = 501
        ' wl_confirma is reset so the final assertion proves the confirm set it.
        wl_confirma = False

        Using frm As New frmAlteraPrecoPedcompraAjustes
            frm.Show()
            Assert.Equal(150D, CDec(frm.calcVenda.Value))
            ' A new gross cost takes the order's 10% bonus off for the net cost.
            frm.calcBruto.Value = 100
            ' A gross of 100 less 10% gives a cost of 90.
            Assert.Equal(90D, CDec(frm.calcCusto.Value))
            frm.calcVenda.Value = 199
            Using tm = responder_dialogos()
                frm.cmdConfirma.PerformClick()
            End Using
        End Using
        Assert.True(wl_confirma)
        Dim tb As DataTable = consulta("select cod_modelocor, precocustobruto, precocusto, precovenda from pedcompra_item where cod_pedcompra=" & wn_pedido & " order by codigo")
        ' Only the rows of colour 501 take the new prices. The third row, colour 502, keeps its
        ' sale price of 160.
        Assert.Equal(199D, CDec(tb.Rows(0)("precovenda")))
        Assert.Equal(90D, CDec(tb.Rows(1)("precocusto")))
        Assert.Equal(160D, CDec(tb.Rows(2)("precovenda")))
        ' The order total follows the new cost: 2 x 90 + 3 x 90 + 1 x 81.
        Assert.Equal(531D, CDec(consulta("select vltotal from pedcompra where codigo=" & wn_pedido).Rows(0)("vltotal")))
    End Sub

    <Fact>
    Public Sub Captura_da_pasta_grava_no_repositorio_os_XML_validos()
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "xmlrec" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        Dim wc_chave As String = chave_nova()
        ' A well-formed NF-e named nota.xml. Beside it, outro.xml is XML of another kind, which
        ' must be reported but not stored.
        IO.File.Copy(xml_nfe(wc_chave, "12345678000195", "98765432000198"), IO.Path.Combine(wc_pasta, "nota.xml"))
        IO.File.WriteAllText(IO.Path.Combine(wc_pasta, "outro.xml"), "<pedido><numero>1</numero></pedido>")
        ' The capture form lists the folder named here when it is shown, hence the two rows
        ' counted right after Show.
        stDigital.xmlrecebimento = wc_pasta

        Using frm As New frmRepositorioNFE_Capturar
            frm.Show()
            Assert.Equal(2, frm.tbArquivos.Rows.Count)
            Using tm = responder_dialogos()
                frm.cmdConfirma.PerformClick()
            End Using
            Assert.Equal("CAPTURADO", frm.tbArquivos.Select("arquivo like '%nota.xml'")(0)("situacao"))
            Assert.Equal("NÃO CAPTURADO", frm.tbArquivos.Select("arquivo like '%outro.xml'")(0)("situacao"))
        End Using
        ' The stored row is found by key: number 4521 from nNF, value 950 from vNF.
        Dim tb As DataTable = consulta("select numeronf, valornf from repositorio_nfe where chaveacessonfe='" & wc_chave & "'")
        Assert.Equal(4521, CInt(tb.Rows(0)("numeronf")))
        Assert.Equal(950D, CDec(tb.Rows(0)("valornf")))
    End Sub

    ' A store made in Lojas leaves its distribution flag unset; with its NF-e configuration saved (Emissores de NF-e)
    ' the repository still opens.
    <Fact>
    Public Sub Repositorio_abre_com_loja_configurada_sem_distribuicao_marcada()
        ' A store with an empty CNPJ and an NF-e configuration of two lines joined by LF. The form
        ' must still be open after its Load.
        consulta("insert into loja (fantasia, cnpj, ativo, arquivoini) values ('LOJA INI', '', 1, '[NFe]" & vbLf & "Ambiente=1')")
        Using frm As New frmRepositorioNFE
            frm.Show()
            Assert.False(frm.IsDisposed)
        End Using
    End Sub

    ' Ciência da Operação on a summary that the distribution saved (status RESUMO, manifest pending, the recipient's
    ' CNPJ as digits): the event goes with the NF-e configuration of the store of that CNPJ.
    <Fact>
    Public Sub Manifesto_de_ciencia_com_a_configuracao_da_loja_destinataria()
        Dim wc_cnpj As String = "97" & Format(Now, "HHmmssfff") & "000"
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "ev" & Format(Now, "HHmmssfff"))
        ' The store keeps the formatted CNPJ while the repository row keeps bare digits, so the
        ' lookup has to match across both forms. PathEvento points to a fresh folder where the
        ' event file is checked.
        consulta("insert into loja (fantasia, cnpj, ativo, arquivoini, ativardistribuicao) values ('LOJA MANIF', '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpj) & "', 1, '[NFe]" & vbLf & "PathEvento=" & wc_pasta & "', 0)")
        Dim wc_chave As String = "3526119876543200019155001" & Format(Now, "HHmmssfff") & "112345678"
        ' 25 + 9 + 9 = 43 characters, and the modulo-11 digit makes 44.
        wc_chave &= Rotinas.gera_digito_modulo11(wc_chave)
        consulta("insert into repositorio_nfe (datainclusao, chaveacessonfe, numeronf, serienf, valornf, emissaonf, cnpj, razao, cnpjdestino, cod_status, cod_tipomanifesto) " &
                 "values ('" & Format(Today, "yyyy-MM-dd") & "', '" & wc_chave & "', 77, '1', 100, '" & Format(Today, "yyyy-MM-dd") & "', '98765432000191', 'FORNECEDOR RESUMO', '" & wc_cnpj & "', 10, 1)")

        Using frm As New frmRepositorioNFE
            frm.Show()
            ' SimpleButton5 reloads the grid, so the inserted summary is in the data source before
            ' its row is focused.
            frm.SimpleButton5.PerformClick()
            Dim tb As DataTable = frm.RepositorionfeBindingSource.DataSource
            ' The grid row is found by the index of the key's row in the bound table.
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("chaveacessonfe='" & wc_chave & "'")(0)))
            Using tm = responder_dialogos()
                frm.cmdManifestarCiencia.PerformClick()
            End Using
        End Using
        ' The event file is written under the month folder as "210210", the key and
        ' "01-procEventoNFe.xml". cod_tipomanifesto then changes from 1 to 3.
        Assert.True(IO.File.Exists(IO.Path.Combine(wc_pasta, Format(Now, "yyyyMM"), "210210" & wc_chave & "01-procEventoNFe.xml")))
        Assert.Equal(3, CInt(consulta("select cod_tipomanifesto from repositorio_nfe where chaveacessonfe='" & wc_chave & "'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Tag_velmerex_guardada_sem_quebras_de_linha()
        stNFE.TAG_Velmerex = ""
        ' The flag is set before the form opens, and the text typed has CRLF breaks between tags
        ' that the confirm must strip.
        stNFE.wl_tiraentertag = True
        Using frm As New frmNFE_TabVelmerex
            frm.Show()
            frm.txtTag.Text = "<Envio>" & vbCrLf & "<Versao>4.00</Versao>" & vbCrLf & "</Envio>"
            frm.cmdConfirma.PerformClick()
        End Using
        Assert.Equal("<Envio><Versao>4.00</Versao></Envio>", stNFE.TAG_Velmerex)
    End Sub

    Private Sub certificado_da_loja(wc_dados As String, wc_senha As String)
        ' The issuer form's default-instance table is replaced by one row of certificate data and
        ' password, which frmNFE_VerDadosCertificado reads.
        LordaNor.My.MyProject.Forms.frmNFE_emissornovo.tbEndereco = New DataTable
        LordaNor.My.MyProject.Forms.frmNFE_emissornovo.tbEndereco.Columns.Add("dadosPFX", GetType(String))
        LordaNor.My.MyProject.Forms.frmNFE_emissornovo.tbEndereco.Columns.Add("senhaPFX", GetType(String))
        LordaNor.My.MyProject.Forms.frmNFE_emissornovo.tbEndereco.Rows.Add(wc_dados, wc_senha)
    End Sub

    <Fact>
    Public Sub Dados_do_certificado_da_loja_listados()
        ' A throwaway self-signed certificate made for this test (password 1234).
        certificado_da_loja(PFX_TESTE, "1234")
        Using frm As New frmNFE_VerDadosCertificado
            frm.Show()
            Dim tb As DataTable = frm.GridControl1.DataSource
            Assert.Equal("LOJA TESTE LTDA:12345678000195", tb.Select("item='Titular'")(0)("valor"))
            ' Only the first ten characters are compared, which is the date part as pt-BR formats
            ' it.
            Assert.Equal("11/12/2036", Mid(tb.Select("item='Válido até'")(0)("valor"), 1, 10))
        End Using
    End Sub

    <Fact>
    Public Sub Certificado_ficticio_nao_tem_dados_para_listar()
        ' The data frmNFE_Certificado stores for a store that does not issue NF-e.
        certificado_da_loja("XXYYZZ", "ABC123")
        Using frm As New frmNFE_VerDadosCertificado
            ' Show runs inside the timer's Using, so any message the Load shows gets answered. The
            ' form is expected to have closed itself by the time Show returns.
            Using tm = responder_dialogos()
                frm.Show()
            End Using
            Assert.True(frm.IsDisposed)
        End Using
    End Sub

    ''' <summary>
    ''' Base64 PFX data handed to certificado_da_loja as dadosPFX.
    ''' </summary>
    Private Const PFX_TESTE As String = "MIIGKQIBAzCCBe8GCSqGSIb3DQEHAaCCBeAEggXcMIIF2DCCAtcGCSqGSIb3DQEHBqCCAsgwggLEAgEAMIICvQYJKoZIhvcNAQcBMBwGCiqGSIb3DQEMAQMwDgQIL3GuD2MaHE0CAggAgIICkEVj9j8kq3Sj9nKPjBLKiIIfHowC4z8ZUVQLLRCEKwZRoxWu7ADqz0yu8I+LwuJeCHToGm7ajIB8suM2Q8ubIfvLULYX1NuyPUCNhA4Kmm6YT4/XLw6ai7C7yIJoI4ffKExHcMDYqlSDd6mAxc8F1aocUMXmy/A3jlrHqqVMkCQmAoLBY6uqoN817R2L1dRw/EGN4rPxZ7zLgFKd/Y1oCwpyRQmHGqcwn3TC7G5ZYQw380V0lFNSgASyzf4v2BTzujU9ybbQ3iEqK5ubRuvHTFXEltB7k0NCF0ZCXEp/enL27kWnen4ytdGy+bVoQl5Qe6GvY6+kcH/z4oo5sCgncFVV9y1ly4DHTekJ699fKKxBuYMeqQ/JZ2mIvF3To4dLpS97udIdnJeByMw9UQLIb7d32e5q5Vj5p7ZSKST1RnnpeH5Bui7ZOtLwcX3uRbCdtHL3l0EXfbYthN9kO3LzMkPT28BMM04H1EHKoJUkzqT4VQxURmnlaqKtvReRydPPEkgoNHEg7SqHJaA7FKgFcm12JbbD8BtzThV+oIZuScesr7FeEBaOBKnTeHVmkV4ldEchHL189rPEMGlKYG7XQAraw7SKIorKJJeTxO6HeBSvI1xISQb9LCLkJtHQGGtUmOsaJgJxscTOMCtIE63dKiPstpY5Nyl3mj4eqJUo7/uA0EX4RifOU7mh+geDanYI1d2FxvLDeu1FrQLaLJYzQZUVUYKEO4GiIQHLuAY9DFhtvV+KJbishb/n3imXrBQ7ujIyQTk3ULapW0oWsN/HbmZvnOzz3AyFDpeYQO5xdaIcA3TYYVbC6Gw1OA1vczBcq/5PEmc0ssWoIJ90u3PfL+i58WstBrCn8Nh2FMtGQaS9MIIC+QYJKoZIhvcNAQcBoIIC6gSCAuYwggLiMIIC3gYLKoZIhvcNAQwKAQKgggKmMIICojAcBgoqhkiG9w0BDAEDMA4ECER6spLgycFkAgIIAASCAoAdVr1nKrBbC4SByfzPQ7jeRD5bN+gJjkdj0p0JDfsFZgPflRTB5pKYUmlnMPl2SvdFiKb5e203tEIZ7G+RY4pEMvXL722lWmFX08HuO1qXnRf3CPyqgkg0Q8rnWPs+A1b21XolEcS7j1aCBKU9grnWY4QmxsXqQVSND00PYc69ITrSWKnukhG9me5+ZcNYeIq1QkkqnvelXWbAGnB1YoUjp2T5eFYIFuXH2Q5Z0X1Kgf0cz/CZEOmcVYTviVQOMysr2bCTbfDmnEJSYnVppktimNIn5Yp6z377n+Ikod9TR1rrIqoH1YfGkeLxivk321XVPpUJgSoZinh4rY6Ejt66l22mFy+OjMw5UZ/CS9REcvmFFwwx7/rzyEfpQvoDIYKLXPgxr5ZPOkm22pDiWDwuGJOV+2BEC0gVGts2heIv8rO7y/neXic9LE9B+35iKIdn1D1IcEGeuN/CecglNERN6Ns4s5ouRrNizBqEBgJ3LsK+8PwmqGHzV32tXo4gWQdOsXks+83ZYhLwwU725RuZcvPw7UEAEjDWI/m4BDPhhprS9wOGxnhOtkRZWiK4/mA2JxbWfIGDtAEKrSxKDZ3go36cIxmQcM6+qWx0NljqPIyyKcEUeNIUxVjXZ0SZ6jPgKS1l3zoLz5a7ipSmOSdugnmE1HsHUwoiCyWDcDykDCNbz9cUEMZdO6d56fxbsI2oEMusc2K/7Imoh1yPbvFw4j0CbX2DpqGUT+43IsViF3LBn+Nss5pJWxV/P5Ex5fabNo21blwXAXSQ1Uze2tI/PpKGO9tYERxy51LIjdPmMibOD5nlomBGniC/om9QKxau180QKmxDZLvK/7muAlkJMSUwIwYJKoZIhvcNAQkVMRYEFHNqAKeEmykSkASEvPRkt1THvjBhMDEwITAJBgUrDgMCGgUABBTucTAQAFNKmuci1Yq98oGs6wGTaAQInUyEtHkeTFYCAggA"

End Class
