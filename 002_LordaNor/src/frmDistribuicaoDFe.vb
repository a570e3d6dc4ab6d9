''' <summary>
''' Holds one document from a DF-e distribution query, keeping every field as raw text and offering
''' typed read-only views that parse the value and emission or receipt timestamps on demand.
''' DistribuicaoDFeResultado bundles these documents with a header object. Fields with no dedicated
''' property go into Extras.
''' </summary>
Public Class DistribuicaoDFeDocumento
    Public Property IdSecao As String
    Public Property CNPJ As String
    Public Property CNPJCPF As String
    Public Property CNPJDest As String
    Public Property CStat As String
    Public Property EmiCNPJ As String
    Public Property EmiIE As String
    Public Property EmixNome As String
    Public Property IE As String
    Public Property Id As String
    Public Property NSU As String
    Public Property VerAplic As String
    Public Property Versao As String
    Public Property XmlConteudo As String
    Public Property Arquivo As String
    Public Property cOrgao As String
    Public Property cOrgaoAutor As String
    Public Property cSitNFe As String
    Public Property chDFe As String
    Public Property cteChvCte As String
    Public Property cteDhRebcto As String
    Public Property cteDhemi As String
    Public Property cteModal As String
    Public Property cteNProt As String
    Public Property descEvento As String
    Public Property dhEmi As String
    Public Property dhEvento As String
    Public Property dhRecbto As String
    Public Property dhRegEvento As String
    Public Property digVal As String
    Public Property emailDest As String
    Public Property nProt As String
    Public Property nSeqEvento As String
    Public Property schema As String
    Public Property tpAmb As String
    Public Property tpEvento As String
    Public Property tpNF As String
    Public Property vNF As String
    Public Property verEvento As String
    Public Property xEvento As String
    Public Property xJust As String
    Public Property xMotivo As String
    Public Property xNome As String

    ''' <summary>
    ''' Each instance gets its own dictionary. Keys are compared ignoring case, so "xNome" and
    ''' "XNOME" address the same entry.
    ''' </summary>
    Public Property Extras As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ' Conveniências
    Public ReadOnly Property VNF_Valor As Decimal?
        Get
            ' Blank or missing text gives Nothing, not zero.
            If String.IsNullOrWhiteSpace(vNF) Then Return Nothing
            Dim d As Decimal
            ' Parsing uses pt-BR rules, so the comma is the decimal separator: "1.234,56" becomes
            ' 1234.56. Text that fails to parse yields Nothing instead of throwing.
            If Decimal.TryParse(vNF, Globalization.NumberStyles.Number, New Globalization.CultureInfo("pt-BR"), d) Then Return d
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property DhEmi_Data As Date?
        Get
            Return TryParseDate(dhEmi)
        End Get
    End Property

    Public ReadOnly Property DhRecbto_Data As Date?
        Get
            Return TryParseDate(dhRecbto)
        End Get
    End Property

    ''' <summary>
    ''' Shared by both date properties and returns Nothing when no pattern matches.
    ''' </summary>
    Private Shared Function TryParseDate(s As String) As Date?
        If String.IsNullOrWhiteSpace(s) Then Return Nothing
        Dim dt As Date
        ' The first pattern carries a UTC offset. With DateTimeStyles.None, such a value is
        ' converted to the machine's local time.
        Dim formatos = {"yyyy-MM-ddTHH:mm:sszzz", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy"}
        If Date.TryParseExact(s, formatos, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dt) Then Return dt
        ' Falls back to the current culture's rules when none of the exact patterns fit.
        If Date.TryParse(s, dt) Then Return dt
        Return Nothing
    End Function
End Class

''' <summary>
''' Both members are created with the instance, so a new result never exposes Nothing for either.
''' </summary>
Public Class DistribuicaoDFeResultado
    Public Property Cabecalho As New DistribuicaoDFeCabecalho
    Public Property Documentos As New List(Of DistribuicaoDFeDocumento)
End Class
