' Stands in for SQL Server: the TDS 7.4 packets and tokens (MS-TDS) that the stand-in reads and writes.
Imports System.Net.Sockets
Imports System.Numerics

Class TdsCanal
    Public Const PRELOGIN As Byte = &H12, LOGIN7 As Byte = &H10, LOTE As Byte = 1, RPC As Byte = 3
    Public Const ATENCAO As Byte = 6, TRANSACAO As Byte = &HE, RESPOSTA As Byte = 4
    Public Const ST_RESET As Byte = &H8, ST_RESET_TRAN As Byte = &H10

    Private ReadOnly fluxo As NetworkStream
    Public TamanhoPacote As Integer = 4096

    Sub New(s As NetworkStream)
        fluxo = s
    End Sub

    Private Sub LerExato(buf As Byte(), n As Integer)
        Dim lidos As Integer = 0
        While lidos < n
            Dim k = fluxo.Read(buf, lidos, n - lidos)
            If k <= 0 Then Throw New EndOfStreamException()
            lidos += k
        End While
    End Sub

    ' Reads one whole message (all packets up to end-of-message); returns its type, status of the first packet and data.
    Function LerMensagem(ByRef tipo As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim cab(7) As Byte
        Dim primeiro = True
        Do
            LerExato(cab, 8)
            Dim tam = (CInt(cab(2)) << 8) Or cab(3)
            Dim corpo(tam - 9) As Byte
            LerExato(corpo, tam - 8)
            If primeiro Then tipo = cab(0) : status = cab(1) : primeiro = False
            ms.Write(corpo, 0, corpo.Length)
            If (cab(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Sub EnviarMensagem(tipo As Byte, dados As Byte())
        Dim maximo = TamanhoPacote - 8
        Dim pos = 0
        Dim numero As Byte = 1
        Do
            Dim n = Math.Min(maximo, dados.Length - pos)
            Dim ultimo = pos + n >= dados.Length
            Dim pac(n + 7) As Byte
            pac(0) = tipo
            pac(1) = If(ultimo, CByte(1), CByte(0))
            pac(2) = CByte((n + 8) >> 8)
            pac(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 to 7 of every packet stay zero, so the SPID field is always 0 here, whereas
            ' SQL Server puts the session's process ID in it.
            pac(6) = numero
            Buffer.BlockCopy(dados, pos, pac, 8, n)
            fluxo.Write(pac, 0, pac.Length)
            pos += n
            numero = CByte((numero + 1) And &HFF)
            If ultimo Then Exit Do
        Loop
    End Sub
End Class

' Builds the tokens of one response.
Class TdsResposta
    Public ReadOnly ms As New MemoryStream
    Public ReadOnly w As New BinaryWriter(ms)
    Public Shared ReadOnly Colacao As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' Latin1, code page 1252, case-insensitive

    Public Const DONE_MAIS As Integer = 1, DONE_ERRO As Integer = 2, DONE_CONTA As Integer = &H10, DONE_ATENCAO As Integer = &H20

    Sub BVarchar(s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub UsVarchar(s As String)
        w.Write(CUShort(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(tipo As Byte, novo As Byte(), velho As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + novo.Length + 1 + velho.Length))
        w.Write(tipo)
        w.Write(CByte(novo.Length)) : w.Write(novo)
        w.Write(CByte(velho.Length)) : w.Write(velho)
    End Sub

    Sub EnvChangeTexto(tipo As Byte, novo As String, velho As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + novo.Length * 2 + 1 + velho.Length * 2))
        w.Write(tipo)
        BVarchar(novo)
        BVarchar(velho)
    End Sub

    Sub Login(banco As String, tamanho As Integer)
        EnvChangeTexto(1, banco, "master")
        EnvChange(7, Colacao, New Byte() {})
        EnvChangeTexto(2, "us_english", "")
        ' LOGINACK
        Dim nome = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + nome.Length * 2 + 4))
        w.Write(CByte(1))
        ' The TDS version and server version bytes are fixed values here, whatever version the
        ' client's LOGIN7 asked for, while SQL Server answers with the version it negotiated and
        ' its own build.
        w.Write(New Byte() {&H74, 0, 0, 4})
        BVarchar(nome)
        w.Write(New Byte() {15, 0, 7, &HD0})
        EnvChangeTexto(4, tamanho.ToString(), tamanho.ToString())
        Done(&HFD, 0, 0, 0)
    End Sub

    Sub TransacaoIniciada(id As Long)
        EnvChange(8, BitConverter.GetBytes(id), New Byte() {})
    End Sub

    Sub TransacaoTerminada(tipo As Byte, id As Long)
        EnvChange(tipo, New Byte() {}, BitConverter.GetBytes(id))
    End Sub

    Sub ResetAceito()
        EnvChange(18, New Byte() {}, New Byte() {})
    End Sub

    Sub Done(token As Byte, status As Integer, comando As Integer, linhas As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(comando))
        w.Write(linhas)
    End Sub

    Sub Erro(numero As Integer, mensagem As String)
        If mensagem.Length > 2000 Then mensagem = mensagem.Substring(0, 2000)
        Dim servidor = "LOCAL"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + mensagem.Length * 2 + 1 + servidor.Length * 2 + 1 + 4))
        w.Write(numero)
        ' Severity is always 16, state and line number always 1, server name always LOCAL and
        ' procedure name empty, whereas SQL Server sends the values of the error that actually
        ' occurred.
        w.Write(CByte(1))
        w.Write(CByte(16))
        UsVarchar(mensagem)
        BVarchar(servidor)
        BVarchar("")
        w.Write(1)
    End Sub

    Sub StatusRetorno(valor As Integer)
        w.Write(CByte(&H79))
        w.Write(valor)
    End Sub

    Function Bytes() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function

    ' ---- result sets ----
    Sub Colunas(cols As List(Of TdsColuna))
        w.Write(CByte(&H81))
        w.Write(CUShort(cols.Count))
        For Each c In cols
            w.Write(0UI)
            ' Every column gets the same flags and is marked nullable whatever its data, while SQL
            ' Server sends each column's real nullability.
            w.Write(CUShort(&H9)) ' nullable, updatable
            Select Case c.Tipo
                Case TdsTipo.Inteiro : w.Write(CByte(&H26)) : w.Write(CByte(c.Tamanho))
                Case TdsTipo.Bit : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case TdsTipo.Real : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                ' Decimal columns always declare precision 38, and text and binary columns below
                ' always declare the max length, where SQL Server sends the column's declared
                ' precision and length.
                Case TdsTipo.Decimal : w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(38)) : w.Write(CByte(c.Escala))
                Case TdsTipo.Data : w.Write(CByte(&H28))
                Case TdsTipo.Hora : w.Write(CByte(&H29)) : w.Write(CByte(7))
                Case TdsTipo.DataHora : w.Write(CByte(&H6F)) : w.Write(CByte(8))
                Case TdsTipo.Binario : w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
                Case TdsTipo.Guid : w.Write(CByte(&H24)) : w.Write(CByte(16))
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(&HFFFF)) : w.Write(Colacao)
            End Select
            BVarchar(c.Nome)
        Next
    End Sub

    Private Shared ReadOnly Dia1900 As New Date(1900, 1, 1)

    Sub Linha(cols As List(Of TdsColuna), valores As Object())
        w.Write(CByte(&HD1))
        For i = 0 To cols.Count - 1
            Dim v = valores(i)
            Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case cols(i).Tipo
                Case TdsTipo.Inteiro
                    If nulo Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(cols(i).Tamanho))
                    Select Case cols(i).Tamanho
                        Case 2 : w.Write(Convert.ToInt16(v))
                        Case 4 : w.Write(Convert.ToInt32(v))
                        Case Else : w.Write(Convert.ToInt64(v))
                    End Select
                Case TdsTipo.Bit
                    If nulo Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(1)) : w.Write(If(Convert.ToBoolean(v), CByte(1), CByte(0)))
                Case TdsTipo.Real
                    If nulo Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(8)) : w.Write(Convert.ToDouble(v))
                Case TdsTipo.Decimal
                    If nulo Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(17))
                    Dim d = Convert.ToDecimal(v)
                    w.Write(If(d < 0, CByte(0), CByte(1)))
                    Dim inteiro = BigInteger.Parse(Math.Abs(d).ToString("F" & cols(i).Escala, Globalization.CultureInfo.InvariantCulture).Replace(".", ""))
                    Dim b = inteiro.ToByteArray()
                    Dim b16(15) As Byte
                    Array.Copy(b, b16, Math.Min(16, b.Length))
                    w.Write(b16)
                Case TdsTipo.Data
                    If nulo Then w.Write(CByte(0)) : Continue For
                    Dim dias = CInt((CDate(v).Date - Date.MinValue).TotalDays)
                    w.Write(CByte(3)) : w.Write(CByte(dias And &HFF)) : w.Write(CByte((dias >> 8) And &HFF)) : w.Write(CByte((dias >> 16) And &HFF))
                Case TdsTipo.Hora
                    If nulo Then w.Write(CByte(0)) : Continue For
                    Dim t = CType(v, TimeSpan).Ticks
                    w.Write(CByte(5))
                    For k = 0 To 4
                        w.Write(CByte((t >> (8 * k)) And &HFF))
                    Next
                Case TdsTipo.DataHora
                    If nulo Then w.Write(CByte(0)) : Continue For
                    Dim dt = CDate(v)
                    ' Dates before 1900 are moved up to 1900-01-01 here, while a SQL Server
                    ' datetime holds dates back to 1753 as a negative day count.
                    If dt < Dia1900 Then dt = Dia1900
                    Dim dias = CInt((dt.Date - Dia1900).TotalDays)
                    Dim fracao = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                    If fracao >= 25920000 Then fracao = 25919999
                    w.Write(CByte(8)) : w.Write(dias) : w.Write(CUInt(fracao))
                Case TdsTipo.Guid
                    If nulo Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(16)) : w.Write(CType(v, Guid).ToByteArray())
                Case TdsTipo.Binario
                    If nulo Then w.Write(ULong.MaxValue) : Continue For
                    Plp(CType(v, Byte()))
                Case Else
                    If nulo Then w.Write(ULong.MaxValue) : Continue For
                    Plp(Encoding.Unicode.GetBytes(TdsColuna.Texto(v)))
            End Select
        Next
    End Sub

    Private Sub Plp(b As Byte())
        w.Write(CULng(b.Length))
        If b.Length > 0 Then
            w.Write(CUInt(b.Length))
            w.Write(b)
        End If
        w.Write(0UI)
    End Sub
End Class

Enum TdsTipo
    Texto
    Inteiro
    Bit
    Real
    [Decimal]
    Data
    Hora
    DataHora
    Binario
    Guid
End Enum

Class TdsColuna
    Public Nome As String
    Public Tipo As TdsTipo
    Public Tamanho As Integer = 4
    Public Escala As Integer

    Shared Function Texto(v As Object) As String
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
