Imports System.Threading
Imports System.Text
Imports System.Xml

' Automatic DF-e distribution: for each store with distribution on, asks the tax authority through
' the NF-e library for the documents after the store's last NSU and saves the summaries and the
' full NF-e (NFE_DistribuicaoGravarVariaveisXML). A store's turn ends when its last NSU reaches the
' maximum, when nothing is left (137, after which the authority wants a pause: horaliberasefaz), on
' any other answer, or when the run is cancelled.
Module NFE_DistribuicaoModulo

    ''' <summary>
    ''' Stores are handled one at a time. For each store, the NF-e library is started, batches are
    ''' requested from the store's last NSU, each batch is saved, and the next request starts from
    ''' the NSU the tax authority returned. The same wc_modo starts and ends the library for every
    ''' store. Cancellation is checked before each store and before each request.
    ''' </summary>
    Public Sub NFE_DistribuicaoProcessar(ByVal wc_modo As String, ByVal ct As CancellationToken)
        ' Only active stores are picked whose pause has passed or was never set, so a store
        ' answered with 137 is not asked again until horaliberasefaz.
        Dim tbLojas As DataTable = NFE_DistribuicaoConsulta("select codigo, cnpj, cidadeibge, arquivoini, ultnsu from loja where ativardistribuicao = 1 and (horaliberasefaz is null or horaliberasefaz < getdate())")
        For Each drLoja As DataRow In tbLojas.Rows
            If ct.IsCancellationRequested Then Exit For
            ' If the library cannot start with the store's INI, that store is skipped and
            ' ACBr_Finalizar is not called for it.
            If Not ACBr_Inicializar(wc_modo, drLoja("arquivoini").ToString(), 55, False, "") Then Continue For
            Dim wc_cnpj As String = retorna_so_numeros(drLoja("cnpj").ToString())
            ' A null ultnsu starts the store from NSU 0, so its documents are asked for from the
            ' beginning.
            Dim wn_ultnsu As Integer = If(IsDBNull(drLoja("ultnsu")), 0, drLoja("ultnsu"))
            Do Until ct.IsCancellationRequested
                ' The answer is read back through ACBr_Resposta from this buffer and the size
                ' passed with it.
                Dim sb As New StringBuilder(65536)
                Dim wn_tamanho As Integer = sb.Capacity
                ' The state code is taken from the first two digits of the store's IBGE city code.
                ' Any non-zero return ends this store without saving anything more.
                If ACbrClasse.NFE_DistribuicaoDFePorUltNSU(CInt(Mid(drLoja("cidadeibge").ToString(), 1, 2)), wc_cnpj, wn_ultnsu.ToString(), sb, wn_tamanho) <> 0 Then Exit Do
                Dim wo_resultado As DistribuicaoDFeResultado = ParseDistribuicaoDFeFromText(ACBr_Resposta(sb, wn_tamanho))
                Dim wo_cab As DistribuicaoDFeCabecalho = wo_resultado.Cabecalho

                ' One control row per batch. Status text is cut to 100 characters. An UltNSU or
                ' MaxNSU that is empty, zero or non-numeric is sent as -1. For example,
                ' "000000000000123" becomes 123, and "" becomes -1. aumentar75minutos is True only
                ' for status 137.
                Dim tbControle As New DataTable("controle")
                tbControle.Columns.Add("codigo", GetType(Integer))
                tbControle.Columns.Add("UltimoRetornoDistribuicao", GetType(String))
                tbControle.Columns.Add("ultNSU", GetType(Integer))
                tbControle.Columns.Add("maxNSU", GetType(Integer))
                tbControle.Columns.Add("aumentar75minutos", GetType(Boolean))
                tbControle.Rows.Add(drLoja("codigo"), Mid(wo_cab.CStat & " - " & wo_cab.XMotivo, 1, 100),
                                    If(Val(wo_cab.UltNSU) > 0, CInt(Val(wo_cab.UltNSU)), -1), If(Val(wo_cab.MaxNSU) > 0, CInt(Val(wo_cab.MaxNSU)), -1),
                                    wo_cab.CStat = "137")
                ' The summaries and the full notes come from the same batch and are saved with the
                ' control row in one call.
                Dim tbResumos As DataTable = NFE_DistribuicaoResumos(wo_resultado, wc_cnpj)
                Dim ds As DataSet = NFE_DistribuicaoNotas(wo_resultado)

                Dim tbRetorno As DataTable
                ' With "D" the save runs in-process, otherwise it goes through the web service.
                If wc_tipoacesso = "D" Then
                    tbRetorno = WebServiceLocal.NFE_DistribuicaoGravarVariaveisXML(wn_wregcliente, tbControle, tbResumos, ds)
                Else
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    tbRetorno = ws.NFE_DistribuicaoGravarVariaveisXML(wn_wregcliente, tbControle, tbResumos, ds)
                End If
                ' A failed save stops this store, and no further request is made with a newer NSU.
                If tbRetorno.Rows(0)("vf") = False Then Exit Do
                ' Requests go on only while the status is 138 and UltNSU is still below MaxNSU.
                ' With UltNSU 50 and MaxNSU 120 the next request starts from 50; with 120 and 120
                ' the store is done.
                If wo_cab.CStat <> "138" OrElse Val(wo_cab.UltNSU) >= Val(wo_cab.MaxNSU) Then Exit Do
                wn_ultnsu = CInt(Val(wo_cab.UltNSU))
            Loop
            ' The library is finalized after every store that started, including after a failure
            ' or cancellation.
            ACBr_Finalizar(wc_modo, False)
        Next
    End Sub

    Private Function NFE_DistribuicaoConsulta(ByVal wc_query As String) As DataTable
        If wc_tipoacesso = "D" Then
            Return WebServiceLocal.carrega_cadastro_query(wn_wregcliente, wc_query)
        Else
            Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
            ws = criar_obj_web(0)
            Return ws.carrega_cadastro_query(wn_wregcliente, wc_query)
        End If
    End Function

    ' Summaries (resNFe) of notes issued to the store.
    Private Function NFE_DistribuicaoResumos(ByVal wo_resultado As DistribuicaoDFeResultado, ByVal wc_cnpjloja As String) As DataTable
        Dim tb As New DataTable("resumos")
        For Each wc As String In {"chaveacessonfe", "cpf", "cnpj", "razao", "cnpjdestino"}
            tb.Columns.Add(wc, GetType(String))
        Next
        tb.Columns.Add("valornf", GetType(Decimal))
        tb.Columns.Add("emissaonf", GetType(Date))
        tb.Columns.Add("codpessoa", GetType(Integer))
        For Each wo_doc As DistribuicaoDFeDocumento In wo_resultado.Documentos
            ' Only documents whose schema starts with resNFe are kept, compared without case. A
            ' null schema counts as empty and is skipped.
            If Not If(wo_doc.schema, "").StartsWith("resNFe", StringComparison.OrdinalIgnoreCase) Then Continue For
            Dim wc_emitente As String = retorna_so_numeros(If(wo_doc.CNPJCPF, ""))
            ' An emitter number of 14 digits goes to cnpj with codpessoa 2. Any other length goes
            ' to cpf with codpessoa 1. For example, "12.345.678/0001-90" becomes 14 digits and
            ' counts as a CNPJ. A missing value becomes 0 and a missing date becomes Today.
            Dim wl_cnpj As Boolean = wc_emitente.Length = 14
            tb.Rows.Add(wo_doc.chDFe, If(wl_cnpj, "", wc_emitente), If(wl_cnpj, wc_emitente, ""), Mid(If(wo_doc.xNome, ""), 1, 60), wc_cnpjloja,
                        If(wo_doc.VNF_Valor, 0D), If(wo_doc.DhEmi_Data, Today), If(wl_cnpj, 2, 1))
        Next
        Return tb
    End Function

    ' Full NF-e (procNFe XML) in the tables cabec, prod, dup, info and enderEmit, tied by chaveacessonfe.
    Private Function NFE_DistribuicaoNotas(ByVal wo_resultado As DistribuicaoDFeResultado) As DataSet
        Dim ds As New DataSet
        Dim colunas As New Dictionary(Of String, String()) From {
            {"cabec", {"chaveacessonfe", "numeronf", "serienf", "valornf", "emissaonf", "codpessoa", "cpf", "cnpj", "razao", "cnpjdestino", "valoricms", "valorpis", "valorcofins", "xPed", "vdesc"}},
            {"prod", {"chaveacessonfe", "xProd", "cProd", "cEAN", "NCM", "qCom", "vUnCom", "xPed", "valoricmsitem"}},
            {"dup", {"chaveacessonfe", "nDup", "dVenc", "vDup"}},
            {"info", {"chaveacessonfe", "infcpl"}},
            {"enderEmit", {"chaveacessonfe", "cep", "tipologradouro", "logradouro", "numero", "complemento", "bairro", "cidade", "estado", "cidadeibge", "ie"}}}
        For Each kv In colunas
            ' Each table holds only Object columns, so values keep whatever type they were given
            ' when added.
            Dim tb As DataTable = ds.Tables.Add(kv.Key)
            For Each wc As String In kv.Value
                tb.Columns.Add(wc, GetType(Object))
            Next
        Next
        For Each wo_doc As DistribuicaoDFeDocumento In wo_resultado.Documentos
            ' Only procNFe documents that carry XML content are read.
            If Not If(wo_doc.schema, "").StartsWith("procNFe", StringComparison.OrdinalIgnoreCase) OrElse String.IsNullOrEmpty(wo_doc.XmlConteudo) Then Continue For
            Dim xml As New XmlDocument()
            xml.LoadXml(wo_doc.XmlConteudo)
            Dim no As Func(Of String, String) = Function(wc_caminho) If(xml.SelectSingleNode("//*[local-name()='" & wc_caminho.Replace("/", "']/*[local-name()='") & "']")?.InnerText, "")
            ' Text that is not numeric gives 0 through Val.
            Dim num As Func(Of String, Decimal) = Function(wc_caminho) CDec(Val(no(wc_caminho)))
            Dim wc_chave As String = no("protNFe/infProt/chNFe")
            Dim wc_emitente As String = no("emit/CNPJ")
            ' Only the date part of dhEmi, its first 10 characters, is converted.
            ds.Tables("cabec").Rows.Add(wc_chave, CInt(Val(no("ide/nNF"))), no("ide/serie"), num("ICMSTot/vNF"), CDate(Mid(no("ide/dhEmi"), 1, 10)),
                                        If(wc_emitente <> "", 2, 1), no("emit/CPF"), wc_emitente, Mid(no("emit/xNome"), 1, 60), no("dest/CNPJ"),
                                        num("ICMSTot/vICMS"), num("ICMSTot/vPIS"), num("ICMSTot/vCOFINS"), no("compra/xPed"), num("ICMSTot/vDesc"))
            For Each det As XmlNode In xml.SelectNodes("//*[local-name()='det']")
                ' The search covers all of the item's descendants, so vICMS is found inside its
                ' tax block. qCom is turned into a whole number with CInt.
                Dim item As Func(Of String, String) = Function(wc_nome) If(det.SelectSingleNode(".//*[local-name()='" & wc_nome & "']")?.InnerText, "")
                ds.Tables("prod").Rows.Add(wc_chave, item("xProd"), item("cProd"), item("cEAN"), item("NCM"), CInt(Val(item("qCom"))), CDec(Val(item("vUnCom"))), item("xPed"), CDec(Val(item("vICMS"))))
            Next
            For Each dup As XmlNode In xml.SelectNodes("//*[local-name()='dup']")
                ' A missing nDup is stored as Nothing. dVenc and vDup are read without a null
                ' check.
                ds.Tables("dup").Rows.Add(wc_chave, dup.Item("nDup")?.InnerText, CDate(dup.Item("dVenc").InnerText), CDec(Val(dup.Item("vDup").InnerText)))
            Next
            ' An info row is added only when infCpl has text.
            If no("infAdic/infCpl") <> "" Then ds.Tables("info").Rows.Add(wc_chave, no("infAdic/infCpl"))
            ' tipologradouro is always stored empty, and cMun is stored as an integer.
            ds.Tables("enderEmit").Rows.Add(wc_chave, no("enderEmit/CEP"), "", no("enderEmit/xLgr"), no("enderEmit/nro"), no("enderEmit/xCpl"), no("enderEmit/xBairro"),
                                            no("enderEmit/xMun"), no("enderEmit/UF"), CInt(Val(no("enderEmit/cMun"))), no("emit/IE"))
        Next
        Return ds
    End Function
End Module
