Imports System.IO

Partial Public Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "LEITURA DO GETNET - EXTRATO ELETRÔNICO"
    ''' <summary>
    ''' GetNet's electronic extract (layout V10, one record a line, the type in column 1): 0 header,
    ''' 1 sales summary (RV) with the product code, 2 sale (CV), one line per instalment, 9 trailer.
    ''' </summary>
    Function ler_arquivo_GETNET_TRANSACAO(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Dim tb As New DataTable
        tb.Columns.Add("tipo", GetType(String))
        tb.Columns.Add("linha", GetType(String))
        Rotinas.exibir_aguardando()
        Try
            Dim sr_StreamReader As New System.IO.StreamReader(wc_nomearquivo)
            Do
                Dim wc_texto As String = sr_StreamReader.ReadLine
                Dim wl_existe As Boolean = True
                If IsDBNull(wc_texto) Then wl_existe = False
                If wc_texto = "" Then wl_existe = False
                If wl_existe Then
                    tb.Rows.Add()
                    tb.Rows(tb.Rows.Count - 1)("tipo") = Mid(wc_texto, 1, 1)
                    tb.Rows(tb.Rows.Count - 1)("linha") = wc_texto
                End If
                If wc_texto Is Nothing Then Exit Do
            Loop
            sr_StreamReader.Close()
            Me.tbArquivo.Rows.Clear()
            Me.tbTransacao.Rows.Clear()
            Me.tbParcelas.Rows.Clear()
            Dim wn_inicio_lote As Integer
            For wn_i = 0 To tb.Rows.Count - 1
                If tb.Rows(wn_i)("tipo") = "0" Then wn_inicio_lote = wn_i
            Next
            ler_registro_GETNET_TRANSACAO(tb)

            'ARQUIVO...... (header: creation date at columns 2-9, DDMMAAAA)
            Dim dt_arquivo As Date = Rotinas.data_concilia_getnetextrato(Mid(tb.Rows(wn_inicio_lote)("linha"), 2, 8))
            If dt_arquivo <= New Date(2020, 2, 29) Then
                Rotinas.mensagem("Atenção!", "Data do arquivo deve ser a partir de Março/2020")
                Me.tbTransacao.Rows.Clear()
                Me.tbParcelas.Rows.Clear()
                Return False
            End If
            Me.tbArquivo.Rows.Add()
            Me.tbArquivo.Rows(0)("nome") = wc_nomeresumido
            Me.tbArquivo.Rows(0)("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            Me.tbArquivo.Rows(0)("cod_tipo") = 1
            Me.tbArquivo.Rows(0)("cod_adm") = Me.tbAdm.Rows(0)("cod_adm")
            Me.tbArquivo.Rows(0)("cod_status") = 1
            Me.tbArquivo.Rows(0)("dtleitura") = Today
            Me.tbArquivo.Rows(0)("dtarquivo") = dt_arquivo
            Me.tbArquivo.Rows(0)("qtd") = Me.tbTransacao.Rows.Count
            Me.tbArquivo.Rows(0)("qtdconciliado") = 0
            Me.tbArquivo.Rows(0)("vlconciliado") = 0
            determinar_periodo_emissao()
            determinar_valor_total_lido()
            Rotinas.fechar_aguardando()
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Each type 2 line is one instalment of a sale; the instalments of one sale share its NSU and
    ''' date. Brand and debit/credit come from the product code of the type 1 line above it, through
    ''' the mapping rows co_bandeira (cod_bandeiraletra) and co_bandeiraletraDC.
    ''' </summary>
    Function ler_registro_GETNET_TRANSACAO(tb As DataTable) As Boolean
        Dim wc_produto As String = ""
        For wn_i = 0 To tb.Rows.Count - 1
            Dim wc_linha As String = tb.Rows(wn_i)("linha")
            If tb.Rows(wn_i)("tipo") = "1" Then wc_produto = Mid(wc_linha, 17, 2)
            If tb.Rows(wn_i)("tipo") = "2" Then
                Dim wc_nsu As String = Mid(wc_linha, 26, 12)
                Dim wd_emissao As Date = Rotinas.data_concilia_getnetextrato(Mid(wc_linha, 38, 8))
                Dim wn_transacao As Integer = -1
                For wn_t = 0 To Me.tbTransacao.Rows.Count - 1
                    If Me.tbTransacao.Rows(wn_t)("nsu") = wc_nsu And Me.tbTransacao.Rows(wn_t)("dtemissao") = wd_emissao Then wn_transacao = wn_t
                Next
                Dim wn_qtdparcelas As Integer = Val(Mid(wc_linha, 107, 2))
                If wn_qtdparcelas = 0 Then wn_qtdparcelas = 1
                Dim wn_vltransacao As Double = Rotinas.valor_concilia_cieloV15(Mid(wc_linha, 71, 12))
                If wn_transacao = -1 Then
                    Me.tbTransacao.Rows.Add()
                    wn_transacao = Me.tbTransacao.Rows.Count - 1
                    With Me.tbTransacao.Rows(wn_transacao)
                        .Item("cod_status") = 1
                        .Item("cod_loja") = retorna_codigo_loja(Me.tbAdm.Rows(0)("cod_adm"), Trim(Mid(wc_linha, 2, 15)))
                        .Item("cod_bandeira") = retorna_codigo_bandeira_descricao_letra(Me.tbAdm.Rows(0)("cod_adm"), wc_produto)
                        .Item("dtemissao") = wd_emissao
                        .Item("dc") = retorna_dc_letra(wc_produto)
                        .Item("ncartao") = Trim(Mid(wc_linha, 52, 19))
                        .Item("nsu") = wc_nsu
                        If Mid(wc_linha, 141, 3) = "TEF" Then
                            .Item("tipoTEF") = "S"
                        Else
                            .Item("tipoTEF") = "N"
                        End If
                        .Item("qtdparcelas") = wn_qtdparcelas
                        .Item("vltransacao") = wn_vltransacao
                        .Item("taxa") = 0
                        .Item("vltaxa") = 0
                        .Item("vlliquido") = 0
                        .Item("codigoauxiliar") = Trim(Mid(wc_linha, 131, 10))
                    End With
                End If
                With Me.tbTransacao.Rows(wn_transacao)
                    ' A single payment may leave the instalment value empty: the sale's value is the instalment.
                    Dim wn_valor_bruto As Double = Rotinas.valor_concilia_cieloV15(Mid(wc_linha, 111, 12))
                    If wn_valor_bruto = 0 Then wn_valor_bruto = wn_vltransacao
                    Dim wn_valor_taxa As Double = Rotinas.valor_concilia_cieloV15(Mid(wc_linha, 176, 12))
                    Dim wn_nparcela As Integer = Val(Mid(wc_linha, 109, 2))
                    If wn_nparcela = 0 Then wn_nparcela = 1
                    .Item("vltaxa") = Math.Round(.Item("vltaxa") + wn_valor_taxa, 2)
                    .Item("vlliquido") = Math.Round(.Item("vlliquido") + wn_valor_bruto - wn_valor_taxa, 2)
                    ' The file gives the fee as an amount; the rate is its share of the sale, in percent.
                    If .Item("vltransacao") <> 0 Then .Item("taxa") = Math.Round(.Item("vltaxa") / .Item("vltransacao") * 100, 2)
                    Me.tbParcelas.Rows.Add()
                    With Me.tbParcelas.Rows(Me.tbParcelas.Rows.Count - 1)
                        .Item("cod_transacao") = Me.tbTransacao.Rows(wn_transacao)("codigo")
                        .Item("nparcela") = wn_nparcela
                        .Item("plano") = wn_qtdparcelas
                        .Item("vlbruto") = wn_valor_bruto
                        .Item("vltaxa") = wn_valor_taxa
                        .Item("vlliquido") = Math.Round(wn_valor_bruto - wn_valor_taxa, 2)
                        .Item("taxa") = If(wn_valor_bruto = 0, 0, Math.Round(wn_valor_taxa / wn_valor_bruto * 100, 2))
                        .Item("dtvencimento") = Rotinas.data_concilia_getnetextrato(Mid(wc_linha, 123, 8))
                    End With
                End With
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Debit or credit of a product code, from the first co_bandeiraletraDC row whose
    ''' cod_bandeiraletra holds it; "C" when no row does.
    ''' </summary>
    Function retorna_dc_letra(wc_letra As String) As String
        retorna_dc_letra = "C"
        For wn_i = 0 To dsTabelas.Tables("co_bandeiraletraDC").Rows.Count - 1
            Dim row = dsTabelas.Tables("co_bandeiraletraDC").Rows(wn_i)
            If RotinasTexto.verificar_texto_existe_string(row("cod_bandeiraletra").ToString, wc_letra) Then
                retorna_dc_letra = row("dc")
                Exit For
            End If
        Next
    End Function
#End Region

#Region "ARQUIVOS NÃO LIDOS: SOROCRED, GETNET CSV, REDE CSV, SIPAG, CREDSYSTEM"
    ' Neither the program nor a published layout gives these files' records, so each is refused
    ' as a file the program can't read, and nothing of it is stored.
    Function ler_arquivo_SOROCRED_TRANSACAO(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Rotinas.mensagem("Atenção!", "Arquivo não reconhecido.")
        Return False
    End Function
    Function ler_arquivo_GETNET_TRANSACAO_CSV(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Rotinas.mensagem("Atenção!", "Arquivo não reconhecido.")
        Return False
    End Function
    Function ler_arquivo_REDE_TRANSACAO_CSV(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Rotinas.mensagem("Atenção!", "Arquivo não reconhecido.")
        Return False
    End Function
    Function ler_arquivo_SIPAG_TRANSACAO(wc_nomearquivo As String, wc_nomeresumido As String) As Boolean
        Rotinas.mensagem("Atenção!", "Arquivo não reconhecido.")
        Return False
    End Function
    ' Called by ler_arquivo_CREDSYSTEM_TRANSACAO, which does not look at its result: the refusal
    ' goes through that reader's Catch, which shows it and returns False.
    Function ler_registro_CREDSYSTEM_TRANSACAO(tb As DataTable) As Boolean
        Throw New Exception("Arquivo não reconhecido.")
    End Function
#End Region

End Class
