' Stands in for SQL Server: reads the requests of TDS 7.4 (login, batch, RPC parameters, transaction requests).
Imports System.Numerics
Imports NpgsqlTypes

Class Parametro
    Public Nome As String
    Public Valor As Object
    Public Tipo As NpgsqlDbType
End Class

Class Leitor
    Public ReadOnly b As Byte()
    Public Pos As Integer
    Private Shared ReadOnly Latin As Encoding = Encoding.GetEncoding(1252)

    Sub New(dados As Byte())
        b = dados
    End Sub

    Function Fim() As Boolean
        Return Pos >= b.Length
    End Function

    Function U8() As Byte
        Pos += 1
        Return b(Pos - 1)
    End Function

    Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Function Unicode(caracteres As Integer) As String
        Dim s = Encoding.Unicode.GetString(b, Pos, caracteres * 2)
        Pos += caracteres * 2
        Return s
    End Function

    Function BVarchar() As String
        Return Unicode(U8())
    End Function

    Sub PularCabecalhos()
        Dim total = BitConverter.ToInt32(b, Pos)
        Pos += total
    End Sub

    ' Unsigned little-endian integer of n bytes.
    Function Numero(n As Integer) As Long
        Dim v As Long = 0
        For k = n - 1 To 0 Step -1
            v = (v << 8) Or b(Pos + k)
        Next
        Pos += n
        Return v
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(b, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(b, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared ReadOnly Dia1900 As New Date(1900, 1, 1)

    Private Function DataDias(dias As Long) As Date
        Return Date.MinValue.AddDays(dias)
    End Function

    ' One RPC parameter value: TYPE_INFO followed by the value.
    Sub LerValor(p As Parametro)
        Dim tipo = U8()
        Dim tam As Integer
        Dim v As Object = DBNull.Value
        Select Case tipo
            Case &H30 : p.Tipo = NpgsqlDbType.Integer : v = CInt(U8())
            Case &H32 : p.Tipo = NpgsqlDbType.Boolean : v = U8() <> 0
            Case &H34 : p.Tipo = NpgsqlDbType.Smallint : v = BitConverter.ToInt16(Bytes(2), 0)
            Case &H38 : p.Tipo = NpgsqlDbType.Integer : v = I32()
            Case &H7F : p.Tipo = NpgsqlDbType.Bigint : v = BitConverter.ToInt64(Bytes(8), 0)
            Case &H3B : p.Tipo = NpgsqlDbType.Double : v = CDbl(BitConverter.ToSingle(Bytes(4), 0))
            Case &H3E : p.Tipo = NpgsqlDbType.Double : v = BitConverter.ToDouble(Bytes(8), 0)
            Case &H3D : p.Tipo = NpgsqlDbType.Timestamp : v = DataHora(8)
            Case &H3A : p.Tipo = NpgsqlDbType.Timestamp : v = DataHora(4)
            Case &H3C : p.Tipo = NpgsqlDbType.Numeric : v = Dinheiro(8)
            Case &H7A : p.Tipo = NpgsqlDbType.Numeric : v = Dinheiro(4)
            Case &H1F : p.Tipo = NpgsqlDbType.Unknown
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                U8()
                tam = U8()
                Select Case tipo
                    Case &H26 : p.Tipo = If(tam = 8, NpgsqlDbType.Bigint, NpgsqlDbType.Integer)
                    Case &H68 : p.Tipo = NpgsqlDbType.Boolean
                    Case &H6D : p.Tipo = NpgsqlDbType.Double
                    Case &H6F : p.Tipo = NpgsqlDbType.Timestamp
                    Case &H6E : p.Tipo = NpgsqlDbType.Numeric
                    Case Else : p.Tipo = NpgsqlDbType.Uuid
                End Select
                If tam > 0 Then
                    Select Case tipo
                        Case &H26
                            Dim n = Numero(tam)
                            Select Case tam
                                Case 1 : v = CInt(n)
                                Case 2 : v = CInt(If(n > Short.MaxValue, n - &H10000L, n))
                                Case 4 : v = CInt(If(n > Integer.MaxValue, n - &H100000000L, n))
                                Case Else : v = n
                            End Select
                        Case &H68 : v = U8() <> 0
                        Case &H6D : v = If(tam = 4, CDbl(BitConverter.ToSingle(Bytes(4), 0)), BitConverter.ToDouble(Bytes(8), 0))
                        Case &H6F : v = DataHora(tam)
                        Case &H6E : v = Dinheiro(tam)
                        Case Else : v = New Guid(Bytes(16))
                    End Select
                End If
            Case &H6A, &H6C
                U8()
                U8()
                Dim escala = U8()
                p.Tipo = NpgsqlDbType.Numeric
                tam = U8()
                If tam > 0 Then
                    Dim sinal = U8()
                    Dim mag = Bytes(tam - 1)
                    ReDim Preserve mag(tam - 1)
                    Dim s = New BigInteger(mag).ToString().PadLeft(escala + 1, "0"c)
                    If escala > 0 Then s = s.Substring(0, s.Length - escala) & "." & s.Substring(s.Length - escala)
                    Dim d = Decimal.Parse(s, Globalization.CultureInfo.InvariantCulture)
                    v = If(sinal = 0, -d, d)
                End If
            Case &H28
                p.Tipo = NpgsqlDbType.Date
                tam = U8()
                If tam > 0 Then v = DataDias(Numero(3))
            Case &H29, &H2A, &H2B
                Dim escala = U8()
                tam = U8()
                p.Tipo = If(tipo = &H29, NpgsqlDbType.Time, NpgsqlDbType.Timestamp)
                If tam > 0 Then
                    Dim nt = If(tipo = &H29, tam, If(tipo = &H2A, tam - 3, tam - 5))
                    Dim t = Numero(nt)
                    For k = escala To 6
                        t *= 10
                    Next
                    If tipo = &H29 Then
                        v = New TimeSpan(t)
                    Else
                        v = DataDias(Numero(3)).AddTicks(t)
                        ' Leitor: TDS carries a datetimeoffset as UTC time plus an offset in
                        ' minutes. Here the offset is added and then dropped, so the value arrives
                        ' as a timestamp without zone, whereas SQL Server keeps the offset with
                        ' the value.
                        If tipo = &H2B Then v = CDate(v).AddMinutes(CShort(Numero(2)))
                    End If
                End If
            ' Leitor: For varchar and char, the five collation bytes are skipped, and single-byte
            ' text is always decoded as Windows-1252. SQL Server instead decodes such text by the
            ' code page of the collation sent with it.
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maximo = U16()
                Dim texto = tipo <> &HA5 AndAlso tipo <> &HAD
                If texto Then Bytes(5)
                Dim dados As Byte()
                If maximo = &HFFFF Then
                    dados = Plp()
                Else
                    tam = U16()
                    dados = If(tam = &HFFFF, Nothing, Bytes(tam))
                End If
                p.Tipo = If(texto, NpgsqlDbType.Unknown, NpgsqlDbType.Bytea)
                If dados IsNot Nothing Then
                    If Not texto Then
                        v = dados
                    ElseIf tipo = &HE7 OrElse tipo = &HEF Then
                        v = Encoding.Unicode.GetString(dados)
                    Else
                        v = Latin.GetString(dados)
                    End If
                End If
            Case &H23, &H63, &H22
                I32()
                If tipo <> &H22 Then Bytes(5)
                p.Tipo = If(tipo = &H22, NpgsqlDbType.Bytea, NpgsqlDbType.Unknown)
                tam = I32()
                If tam >= 0 AndAlso tam <> &HFFFFFFFF Then
                    Dim dados = Bytes(tam)
                    Select Case tipo
                        Case &H22 : v = dados
                        Case &H63 : v = Encoding.Unicode.GetString(dados)
                        Case Else : v = Latin.GetString(dados)
                    End Select
                End If
            Case Else
                ' Leitor: Types that SQL Server accepts but that are not listed here (for example
                ' xml, sql_variant or table-valued parameters) throw here. Sessao.Atender then
                ' logs the error and closes the connection without a reply.
                Throw New NotSupportedException("tipo de parâmetro TDS " & Hex(tipo) & " não suportado")
        End Select
        p.Valor = v
    End Sub

    Private Function DataHora(tam As Integer) As Date
        If tam = 4 Then
            Dim dias = U16()
            Dim minutos = U16()
            Return Dia1900.AddDays(dias).AddMinutes(minutos)
        End If
        Dim d = I32()
        Dim fracao = CLng(CUInt(I32() And &HFFFFFFFFL))
        Return Dia1900.AddDays(d).AddTicks(CLng(Math.Round(fracao * TimeSpan.TicksPerSecond / 300.0 / TimeSpan.TicksPerMillisecond)) * TimeSpan.TicksPerMillisecond)
    End Function

    Private Function Dinheiro(tam As Integer) As Decimal
        If tam = 4 Then Return I32() / 10000D
        Dim alto = CLng(I32())
        Dim baixo = CLng(I32()) And &HFFFFFFFFL
        Return ((alto << 32) Or baixo) / 10000D
    End Function
End Class
