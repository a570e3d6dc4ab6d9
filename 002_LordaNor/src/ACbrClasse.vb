' Declares the managed entry points for two native libraries: each Shared function is a P/Invoke
' stub with no managed body, so every call goes straight into ACBrNFe32.dll or, through
' ACbrClasseOff, into ACBrNFe32off.dll. Callers pass strings and integers in. They get text back
' by handing over a StringBuilder buffer plus a ByRef length that the native side may rewrite. Any
' state shared between calls lives inside the loaded DLL, since these classes hold no fields.
Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Each DllImport names only the file, so Windows finds ACBrNFe32.dll through its normal search
''' order on the first call into it. A missing file surfaces then as DllNotFoundException and a
''' missing export as EntryPointNotFoundException, not at startup. No CharSet is given, so String
''' parameters go out as ANSI copies, and Cdecl must match the convention the DLL was built with.
''' </summary>
Public Class ACbrClasse
    ''' <summary>
    ''' Both String parameters are marshaled in only, so the DLL cannot change the caller's strings;
    ''' the IntPtr result is the raw native return value, left for the caller to interpret.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Inicializar(ByVal eArqConfig As String, ByVal eChaveCrypt As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigGravarValor(ByVal eSessao As String, ByVal eChave As String, ByVal SValor As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigGravar(ByVal eArqConfig As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigLer(ByVal eArqConfig As String) As IntPtr
    End Function

    ''' <summary>
    ''' Read-back pattern shared by every StringBuilder and ByRef length pair below: the
    ''' StringBuilder's Capacity is the buffer the native code may fill, so the length passed in
    ''' should not exceed it. Because the length is ByRef, the DLL can write a new value back into
    ''' the caller's variable. For example, a New StringBuilder(256) goes with bufferLen = 256, and
    ''' afterwards the caller reads both the text and the updated bufferLen.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigLerValor(ByVal eSessao As String, ByVal eChave As String, ByVal sValor As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_StatusServico(ByVal sResposta As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' AIndex is passed as a plain 32-bit value with no range check here, so which indexes are
    ''' valid is decided inside the DLL.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_GravaIni(ByVal AIndex As Integer, ByVal eNomeArquivo As String, ByVal ePathArquivo As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_CarregarINI(ByVal eArquivoOuINI As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_CarregarXML(ByVal eArquivoOuXML As String) As IntPtr
    End Function

    ''' <summary>
    ''' The three Boolean flags use default interop marshaling as 4-byte Win32 BOOL values, so True
    ''' arrives as a nonzero integer. Arguments are matched by position only, so swapping two
    ''' parameters of the same type would still compile and silently send wrong values.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Enviar(ByVal ALote As Integer, ByVal AImprimir As Boolean, ByVal ASincrono As Boolean, ByVal AZipado As Boolean, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_LimparLista() As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ObterCertificados(ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_DistribuicaoDFePorUltNSU(ByVal AcUFAutor As Integer, ByVal eCNPJCPF As String, ByVal eUltNSU As String, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Finalizar() As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_LimparListaEventos() As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_CarregarEventoINI(ByVal eArquivoOuINI As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_EnviarEvento(ByVal ALote As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Takes nothing but the output buffer and its ByRef length, so whatever it returns comes from
    ''' state already held inside the DLL.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_UltimoRetorno(ByVal buffer As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' As with GravaIni, the index is not checked on the managed side; the result arrives through
    ''' the same buffer and ByRef length pair.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ObterXml(ByVal AIndex As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ImprimirPDF() As IntPtr
    End Function

    ''' <summary>
    ''' Seven inputs come before the output pair: two ANSI strings, then five Integers. VB Integer
    ''' is always 32 bits, so the native side must take 32-bit ints in exactly this order.
    ''' </summary>
    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Inutilizar(ByVal ACNPJ As String, ByVal AJustificativa As String, ByVal Ano As Integer, ByVal Modelo As Integer, ByVal Serie As Integer, ByVal NumeroInicial As Integer, ByVal NumeroFinal As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Cancelar(ByVal eChave As String, ByVal AJustificativa As String, ByVal eCNPJ As String, ByVal ALote As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_DistribuicaoDFePorChave(ByVal AcUFAutor As Integer, ByVal eCPFCNPJ As String, ByVal eChave As String, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ImprimirInutilizacao(ByVal eArquivoXml As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ImprimirEvento(ByVal eArquivoXmlNFe As String, ByVal eArquivoXmlEvento As String) As IntPtr
    End Function
End Class

''' <summary>
''' Same kind of declarations, bound to ACBrNFe32off.dll. That is a different module, so it is
''' loaded separately, and native state set up through ACbrClasse is not visible here, nor the
''' reverse. It declares only a subset: CarregarXML, ImprimirPDF, Inutilizar, Cancelar,
''' DistribuicaoDFePorChave, ImprimirInutilizacao and ImprimirEvento exist only in ACbrClasse, so
''' calls to them do not compile against this class.
''' </summary>
Public Class ACbrClasseOff
    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Inicializar(ByVal eArqConfig As String, ByVal eChaveCrypt As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigGravarValor(ByVal eSessao As String, ByVal eChave As String, ByVal SValor As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigGravar(ByVal eArqConfig As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigLer(ByVal eArqConfig As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ConfigLerValor(ByVal eSessao As String, ByVal eChave As String, ByVal sValor As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_StatusServico(ByVal sResposta As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_GravaIni(ByVal AIndex As Integer, ByVal eNomeArquivo As String, ByVal ePathArquivo As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_CarregarINI(ByVal eArquivoOuINI As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Enviar(ByVal ALote As Integer, ByVal AImprimir As Boolean, ByVal ASincrono As Boolean, ByVal AZipado As Boolean, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_LimparLista() As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ObterCertificados(ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_DistribuicaoDFePorUltNSU(ByVal AcUFAutor As Integer, ByVal eCNPJCPF As String, ByVal eUltNSU As String, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_Finalizar() As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_LimparListaEventos() As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_CarregarEventoINI(ByVal eArquivoOuINI As String) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_EnviarEvento(ByVal ALote As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_UltimoRetorno(ByVal buffer As StringBuilder, ByRef bufferLen As Integer) As IntPtr
    End Function

    <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function NFE_ObterXml(ByVal AIndex As Integer, ByVal sResposta As StringBuilder, ByRef esTamanho As Integer) As IntPtr
    End Function
End Class
