Imports System.Text
Imports System.IO

' Calls into the NF-e library (ACBrNFe32, declared in ACbrClasse): start and configuration,
' events, cancelling, voiding and printing. Replies come back as INI text (Secao / Chave=Valor)
' and are turned into a one-row table: processado, CStat, XMotivo, xmlsatcancela (the XML of the
' event) and NomeArq (the file the library saved).
Module ACBr_Funcoes
    Private Const wn_tamanhobuffer As Integer = 65536

    ' The library's configuration file, in the current folder (frmNFE_Certificado reads it back).
    Public Function ACBr_ArquivoConfig() As String
        Return CurDir() & "\ACBrLib.ini"
    End Function

    ' wc_modo "on" is the online library (ACbrClasse), the one every caller uses. wc_arquivoini is
    ' the store's configuration text (empty keeps the current file); wl_mensagem shows the library's
    ' error message.
    Public Function ACBr_Inicializar(ByVal wc_modo As String, ByVal wc_arquivoini As String, ByVal wn_modelo As Integer, ByVal wl_mensagem As Boolean, ByVal wc_chavecrypt As String) As Boolean
        Try
            If wc_arquivoini <> "" Then
                File.WriteAllText(ACBr_ArquivoConfig(), wc_arquivoini)
            End If
            If ACbrClasse.NFE_Inicializar(ACBr_ArquivoConfig(), wc_chavecrypt) <> 0 Then
                Return ACBr_Erro(wl_mensagem)
            End If
            If ACbrClasse.NFE_ConfigGravarValor("NFe", "ModeloDF", If(wn_modelo = 65, "1", "0")) <> 0 Then
                Return ACBr_Erro(wl_mensagem)
            End If
        Catch ex As Exception
            If wl_mensagem Then erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Public Function ACBr_Finalizar(ByVal wc_modo As String, ByVal wl_mensagem As Boolean) As Boolean
        Try
            If ACbrClasse.NFE_Finalizar() <> 0 Then
                Return ACBr_Erro(wl_mensagem)
            End If
        Catch ex As Exception
            If wl_mensagem Then erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Public Function ACBr_GravarValor(ByVal wc_sessao As String, ByVal wc_chave As String, ByVal wc_valor As String) As Boolean
        If ACbrClasse.NFE_ConfigGravarValor(wc_sessao, wc_chave, wc_valor) <> 0 Then
            Return ACBr_Erro(True)
        End If
        Return True
    End Function

    ' Writes the configuration set by ACBr_GravarValor to the configuration file.
    Public Function ACBr_Persistir() As Boolean
        If ACbrClasse.NFE_ConfigGravar(ACBr_ArquivoConfig()) <> 0 Then
            Return ACBr_Erro(True)
        End If
        Return True
    End Function

    Public Function ACBr_Cancelar(ByVal wc_modo As String, ByVal wc_chaveacesso As String, ByVal wc_cnpj As String, ByVal wc_justificativa As String) As DataTable
        Dim sb As New StringBuilder(wn_tamanhobuffer)
        Dim wn_tamanho As Integer = wn_tamanhobuffer
        Dim wn_ret As Integer = ACbrClasse.NFE_Cancelar(wc_chaveacesso, wc_justificativa, wc_cnpj, 1, sb, wn_tamanho)
        Return ACBr_TabelaResposta(wn_ret, sb, wn_tamanho)
    End Function

    Public Function ACBr_Inutilizar(ByVal wc_modo As String, ByVal wn_ano As Integer, ByVal wc_cnpj As String, ByVal wn_serie As Integer, ByVal wn_nota As Integer, ByVal wc_justificativa As String) As DataTable
        Dim sb As New StringBuilder(wn_tamanhobuffer)
        Dim wn_tamanho As Integer = wn_tamanhobuffer
        Dim wn_ret As Integer = ACbrClasse.NFE_Inutilizar(wc_cnpj, wc_justificativa, wn_ano, 55, wn_serie, wn_nota, wn_nota, sb, wn_tamanho)
        Return ACBr_TabelaResposta(wn_ret, sb, wn_tamanho)
    End Function

    ' wc_ini: the event in INI text (criar_ini_envento_*).
    Public Function ACBr_EnviarEvento(ByVal wc_modo As String, ByVal wc_ini As String) As DataTable
        Dim sb As New StringBuilder(wn_tamanhobuffer)
        Dim wn_tamanho As Integer = wn_tamanhobuffer
        Dim wn_ret As Integer = ACbrClasse.NFE_LimparListaEventos()
        If wn_ret = 0 Then wn_ret = ACbrClasse.NFE_CarregarEventoINI(wc_ini)
        If wn_ret = 0 Then wn_ret = ACbrClasse.NFE_EnviarEvento(1, sb, wn_tamanho)
        Return ACBr_TabelaResposta(wn_ret, sb, wn_tamanho)
    End Function

    Public Function ACBr_CartaCorrecao(ByVal wc_ini As String) As DataTable
        Return ACBr_EnviarEvento("on", wc_ini)
    End Function

    Public Function ACBr_ImprimirInutilizacao(ByVal wc_arquivoxml As String) As Boolean
        Return ACbrClasse.NFE_ImprimirInutilizacao(wc_arquivoxml) = 0
    End Function

    Public Function ACBr_ImprimirEvento(ByVal wc_arquivoxmlnfe As String, ByVal wc_arquivoxmlevento As String) As Boolean
        Return ACbrClasse.NFE_ImprimirEvento(wc_arquivoxmlnfe, wc_arquivoxmlevento) = 0
    End Function

    ' The text of the last reply; a reply larger than the buffer is read again through NFE_UltimoRetorno.
    Public Function ACBr_Resposta(ByVal sb As StringBuilder, ByVal wn_tamanho As Integer) As String
        If wn_tamanho > sb.Capacity Then
            sb = New StringBuilder(wn_tamanho)
            ACbrClasse.NFE_UltimoRetorno(sb, wn_tamanho)
        End If
        Return sb.ToString()
    End Function

    Private Function ACBr_Erro(ByVal wl_mensagem As Boolean) As Boolean
        If wl_mensagem Then
            Dim sb As New StringBuilder(wn_tamanhobuffer)
            Dim wn_tamanho As Integer = wn_tamanhobuffer
            ACbrClasse.NFE_UltimoRetorno(sb, wn_tamanho)
            erro_comum(ACBr_Resposta(sb, wn_tamanho))
        End If
        Return False
    End Function

    ' One row from the reply. A later key overrides an earlier one, so an event's own section
    ' (EVENTO001) wins over the batch section. A failed call gives processado False and the
    ' library's message in XMotivo.
    Private Function ACBr_TabelaResposta(ByVal wn_ret As Integer, ByVal sb As StringBuilder, ByVal wn_tamanho As Integer) As DataTable
        Dim tb As New DataTable("retorno")
        tb.Columns.Add("processado", GetType(Boolean))
        tb.Columns.Add("CStat", GetType(Integer))
        tb.Columns.Add("XMotivo", GetType(String))
        tb.Columns.Add("xmlsatcancela", GetType(String))
        tb.Columns.Add("NomeArq", GetType(String))
        tb.Rows.Add(wn_ret = 0, 0, "", "", "")
        If wn_ret <> 0 Then
            sb = New StringBuilder(wn_tamanhobuffer)
            wn_tamanho = wn_tamanhobuffer
            ACbrClasse.NFE_UltimoRetorno(sb, wn_tamanho)
        End If
        For Each wc_linha As String In ACBr_Resposta(sb, wn_tamanho).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim wn_igual As Integer = wc_linha.IndexOf("="c)
            If wn_igual <= 0 Then
                If wn_ret <> 0 AndAlso Not wc_linha.StartsWith("[") Then tb.Rows(0)("XMotivo") = wc_linha
                Continue For
            End If
            Dim wc_valor As String = wc_linha.Substring(wn_igual + 1)
            Select Case wc_linha.Substring(0, wn_igual).ToLower()
                Case "cstat" : tb.Rows(0)("CStat") = Val(wc_valor)
                Case "xmotivo" : tb.Rows(0)("XMotivo") = wc_valor
                Case "xml" : tb.Rows(0)("xmlsatcancela") = wc_valor
                Case "nomearq", "arquivo" : tb.Rows(0)("NomeArq") = wc_valor
            End Select
        Next
        Return tb
    End Function
End Module
