' Builds the ide, emit and dest sections of an NF-e send string, plus optional entrega and autXML
' blocks, by appending tagged fragments to the shared field wc_tagenvio. Each method reads from
' dsNota, mostly from row 0 of the "nfe_cabec" and "loja" tables, and only ever appends. The calls
' must therefore run in the order ide, emit, dest to keep the blocks in that sequence. Text values
' go through acentos(..., True) and Trim, and document numbers and CEP go through
' retorna_so_numeros. Every method returns True, so a missing row or column surfaces only as an
' exception.
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports RestSharp
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils
Imports LordaNor.RotinasNFE

Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Appends the whole &lt;ide&gt; block. cUF takes the first two characters of the store's
    ''' cidadeibge, so "5300108" gives "53", while cMunFg carries the full code.
    ''' </summary>
    Public Function montagem_IDE() As Boolean
        ' cNF is not zero-padded, so a draw of 42 is written as <cNF>42</cNF>.
        Dim randomNumber As Integer = GetRandom()
        Dim numeroString As String = randomNumber.ToString()
        Dim dr_def As DataRow
        ' Row 0 of nfe_cabec is the note header; an empty table throws here before anything is
        ' appended.
        dr_def = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<ide>"

        '<cNF>22262277</cNF>
        wc_tagenvio += "<cNF>" & numeroString & "</cNF>"

        '<cUF>53</cUF>
        wc_tagenvio += "<cUF>" & Mid(dsNota.Tables("loja").Rows(0)("cidadeibge"), 1, 2) & "</cUF>"

        '@Texto            ,Tamanho=60,Decimais=0
        '<natOp>VENDA DE MERCADORIA DE TERCEIROS</natOp>
        wc_tagenvio += "<natOp>" & Trim(acentos(dr_def("natop"), True)) & "</natOp>"

        wc_tagenvio += "<mod>55</mod>"

        '@Inteiro       ,Tamanho=3,Decimais=0
        '<serie>1</serie>
        wc_tagenvio += "<serie>" & dr_def("serie") & "</serie>"

        '@Inteiro       ,Tamanho=9,Decimais=0
        '<nNF>223</nNF>
        wc_tagenvio += "<nNF>" & dr_def("nota") & "</nNF>"

        '<dhEmi>2012-10-08T09:23:46-03:00</dhEmi>
        wc_tagenvio += "<dhEmi>" & retorna_data_nfe(wd_datahoraemissao) & "</dhEmi>"
        ' dhEmi and fusoHorario both derive from wd_datahoraemissao, so that field must be set
        ' before this method runs.
        wc_tagenvio += "<fusoHorario>" & retorna_fuso_nfe(wd_datahoraemissao) & "</fusoHorario>"

        ' The operation type follows the flag on the first CFOP row: entrada True gives tpNf 0,
        ' anything else gives 1.
        If dsNota.Tables("nfe_cfop").Rows(0)("entrada") = True Then
            wc_tagenvio += "<tpNf>0</tpNf>"
        Else
            wc_tagenvio += "<tpNf>1</tpNf>"
        End If

        'DESTINOS 1 a 3
        If dsNota.Tables("loja").Rows(0)("estado") = dr_def("d_estado") Then
            ' The same state for store and recipient gives idDest 1; this code never produces
            ' idDest 3.
            wc_tagenvio += "<idDest>1</idDest>"
        Else
            ' In an interstate operation, CFOP 5929 still forces idDest 1. Every other interstate
            ' CFOP gives 2.
            If dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop") = 5929 Then
                wc_tagenvio += "<idDest>1</idDest>"
            Else
                wc_tagenvio += "<idDest>2</idDest>"
            End If
        End If

        '<cMunFG>5107248</cMunFG>
        wc_tagenvio += "<cMunFg>" & dsNota.Tables("loja").Rows(0)("cidadeibge") & "</cMunFg>"

        '<tpImp>1</tpImp>
        wc_tagenvio += "<tpImp>1</tpImp>"

        '<tpEmis>1</tpEmis>
        wc_tagenvio += "<tpEmis>1</tpEmis>"

        '<tpAmb>2</tpAmb>
        wc_tagenvio += "<tpAmb>" & wc_ambiente & "</tpAmb>"

        '<finNFe>1</finNFe>
        wc_tagenvio += "<finNFe>" & dsNota.Tables("nfe_cfop").Rows(0)("finNFE") & "</finNFe>"

        ' indFinal is 1 for a person (d_codpessoa 1) or a recipient whose trimmed IE is "NC". For
        ' example, a company with IE "ISENTO" gets 0.
        If dsNota.Tables("nfe_cabec").Rows(0)("d_codpessoa") = 1 Then
            wc_tagenvio += "<indFinal>1</indFinal>"
        Else
            If Trim(dsNota.Tables("nfe_cabec").Rows(0)("d_ie")) = "NC" Then
                wc_tagenvio += "<indFinal>1</indFinal>"
            Else
                wc_tagenvio += "<indFinal>0</indFinal>"

            End If

        End If

        'Valor 9 so pode ser utilizado em 2020
        '0=Não se aplica (201,202,205,206,552,2003,2004,2102 e 2202|0
        '1=Operação presencial;
        wc_tagenvio += "<indPres>0</indPres>"
        ' Whatever retorna_string_ref returns lands inside <ide>, before the closing tag.
        wc_tagenvio += retorna_string_ref()

        wc_tagenvio += "</ide>"

        ' Clearing the local only drops this method's reference to the row.
        dr_def = Nothing

        Return True


    End Function


    ''' <summary>
    ''' The Static generator is created on the first call and reused after that. Next(1, 100000)
    ''' excludes the upper bound, so results range from 1 to 99999.
    ''' </summary>
    Public Function GetRandom() As Integer
        Static generator As New Random()

        Return generator.Next(1, 100000)
    End Function


    ''' <summary>
    ''' Appends the &lt;emit&gt; block from row 0 of the "loja" table; the store is always the
    ''' issuer.
    ''' </summary>
    Public Function montagem_emit() As Boolean

        Dim dr_def As DataRow
        Dim wc_fone As String = ""
        Dim wc_fax As String = ""

        dr_def = dsNota.Tables("loja").Rows(0)

        wc_tagenvio += "<emit>"

        wc_tagenvio += "<CNPJ_emit>" & retorna_so_numeros(dr_def("cnpj")) & "</CNPJ_emit>"

        '@Alfa          ,Tamanho=60,Decimais=0
        wc_tagenvio += "<xNome>" & Trim(acentos(dr_def("razaonfe"), True)) & "</xNome>"

        '@Alfa       ,Tamanho=60,Decimais=0
        wc_tagenvio += "<enderEmit>"
        ' The outer Trim removes the joining space when the type part is empty. For example, ""
        ' and "RUA X" give " RUA X", which becomes "RUA X".
        wc_tagenvio += "<xLgr>" & Trim(Trim(acentos(dr_def("tipologradouro"), True)) & " " & Trim(acentos(dr_def("logradouro"), True))) & "</xLgr>"

        '@Inteiro       ,Tamanho=9,Decimais=0
        '<nro>221</nro>
        wc_tagenvio += "<nro>" & Trim(acentos(dr_def("numero"), True)) & "</nro>"

        '@Texto            ,Tamanho=20,Decimais=0
        '<xCpl>APARTAMENTO 1101</xCpl>
        wc_tagenvio += "<xCpl>" & Trim(acentos(dr_def("complemento"), True)) & "</xCpl>"

        '@Texto          ,Tamanho=30,Decimais=0
        '<xBairro> CENTRO</xBairro>
        wc_tagenvio += "<xBairro>" & Trim(acentos(dr_def("bairro"), True)) & "</xBairro>"

        '@Inteiro       ,Tamanho=5,Decimais=0
        '<cMun>5107248</cMun>
        wc_tagenvio += "<cMun>" & Trim(acentos(dr_def("cidadeibge"), True)) & "</cMun>"

        '@Alfa          ,Tamanho=50,Decimais=0
        '<xMun>Barra do Garcas</xMun>
        wc_tagenvio += "<xMun>" & Trim(acentos(dr_def("cidade"), True)) & "</xMun>"

        '@Alfa          ,Tamanho=2,Decimais=0
        '<UF>MT</UF>
        wc_tagenvio += "<UF>" & Trim(acentos(dr_def("estado"), True)) & "</UF>"

        '@Inteiro       ,Tamanho=8,Decimais=0
        '<CEP>76425000</CEP>
        wc_tagenvio += "<CEP>" & retorna_so_numeros(dr_def("CEP")) & "</CEP>"

        '<cPais>1058</cPais>
        wc_tagenvio += "<cPais>1058</cPais>"

        wc_tagenvio += "<xPais>BRASIL</xPais>"

        ' Both fone and fax read the "fone" column, so when a phone exists both tags carry the
        ' same digits.
        wc_fone = retorna_so_numeros(dr_def("fone"))
        wc_fax = retorna_so_numeros(dr_def("fone"))

        wc_fone = Trim(wc_fone)
        wc_fax = Trim(wc_fax)

        ' Each tag is left out entirely when its digits-only value is empty.
        If wc_fone <> "" Then
            wc_tagenvio += "<fone>" & retorna_so_numeros(dr_def("fone")) & "</fone>"
        End If

        If wc_fax <> "" Then
            wc_tagenvio += "<fax>" & retorna_so_numeros(dr_def("fone")) & "</fax>"
        End If

        '@Texto          ,Tamanho=30,Decimais=0
        wc_tagenvio += "</enderEmit>"
        '@Texto          ,Tamanho=30,Decimais=0
        wc_tagenvio += "<IE>" & retorna_so_numeros(dr_def("ie")) & "</IE>"
        '<CRT>3</CRT>
        wc_tagenvio += "<CRT>" & dr_def("cod_regime") & "</CRT>"
        ' The CRT value is copied from cod_regime without conversion.
        wc_tagenvio += "</emit>"

        dr_def = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Appends &lt;dest&gt;, then an optional &lt;entrega&gt; and an optional &lt;autXML&gt;. The
    ''' identification depends on wc_ambiente. With a value other than "1" or "2", identification,
    ''' name and indIEDest stay empty strings, and only the address is written.
    ''' </summary>
    Public Function montagem_dest() As Boolean

        Dim dr_def As DataRow
        Dim wc_CNPJ_cpf_dest As String = ""
        Dim wc_nome_dest As String = ""
        Dim wc_ind_ie_dest As String = ""
        Dim wc_ie_dest As String = ""
        Dim wc_ie_dest_teste As String
        Dim wc_int As Integer

        dr_def = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<dest>"

        '@Inteiro          ,Tamanho=1,Decimais=0
        'Note S/V emitida ambiente de homologação
        '<xNome_dest> </xNome_dest>
        Select Case wc_ambiente
            ' Production uses the recipient's real data. d_codpessoa 1 gives CPF with indIEDest 9,
            ' and 2 gives CNPJ with an indicator chosen from the IE. Any other code leaves the
            ' identification and indIEDest empty.
            Case "1"

                Select Case dr_def("d_codpessoa")
                    Case 1 'Física
                        wc_CNPJ_cpf_dest = "<CPF_dest>" & retorna_so_numeros(dr_def("d_cpf")) & "</CPF_dest>"
                        wc_ind_ie_dest = "<indIEDest>9</indIEDest>"
                    Case 2 'Juridica
                        wc_CNPJ_cpf_dest = "<CNPJ_dest>" & retorna_so_numeros(dr_def("d_cnpj")) & "</CNPJ_dest>"

                        ' For a company, a trimmed IE of "ISENTO" gives 2 and "NC" gives 9. Any
                        ' other IE gives 1 and is the only path that writes IE_dest, using the
                        ' digits of d_ie.
                        wc_ie_dest_teste = Trim(dr_def("d_ie"))
                        Select Case wc_ie_dest_teste
                            Case "ISENTO"
                                wc_ind_ie_dest = "<indIEDest>2</indIEDest>"
                            Case "NC"
                                wc_ind_ie_dest = "<indIEDest>9</indIEDest>"
                            Case Else
                                wc_ind_ie_dest = "<indIEDest>1</indIEDest>"

                                wc_CNPJ_cpf_dest = "<CNPJ_dest>" & retorna_so_numeros(dr_def("d_cnpj")) & "</CNPJ_dest>"
                                wc_ie_dest = "<IE_dest>" & retorna_so_numeros(dr_def("d_ie")) & "</IE_dest>"

                        End Select

                End Select

                wc_nome_dest = "<xNome_dest>" & Trim(acentos(dr_def("d_razaonfe"), True)) & "</xNome_dest>"
            ' Homologation replaces the CNPJ and name with fixed values and never writes IE_dest.
            ' Its Case Else yields 2, so indIEDest 1 cannot appear in this environment.
            Case "2"
                wc_CNPJ_cpf_dest = "<CNPJ_dest>99999999000191</CNPJ_dest>"
                wc_nome_dest = "<xNome_dest>NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL</xNome_dest>"

                Select Case dr_def("d_codpessoa")
                    Case 1 'Física
                        wc_ind_ie_dest = "<indIEDest>9</indIEDest>"
                    Case 2 'Juridica
                        Select Case Trim(dr_def("d_ie"))
                            Case "ISENTO"
                                wc_ind_ie_dest = "<indIEDest>2</indIEDest>"
                            Case "NC"
                                wc_ind_ie_dest = "<indIEDest>9</indIEDest>"
                            Case Else
                                wc_ind_ie_dest = "<indIEDest>2</indIEDest>"
                        End Select
                End Select

        End Select

        ' The identification and name precede the address, while indIEDest and IE_dest are
        ' appended after </enderDest>. The strings are built first so that this order holds.
        wc_tagenvio += wc_CNPJ_cpf_dest

        wc_tagenvio += wc_nome_dest

        wc_tagenvio += "<enderDest>"

        '@Alfa          ,Tamanho=60,Decimais=0
        wc_tagenvio += "<xLgr_dest>" & Trim(Trim(acentos(dr_def("d_tipologradouro"), True)) & " " & Trim(acentos(dr_def("d_logradouro"), True))) & "</xLgr_dest>"

        '@Inteiro       ,Tamanho=9,Decimais=0
        '<nro_dest>51230</nro_dest>
        wc_tagenvio += "<nro_dest>" & Trim(acentos(dr_def("d_numero"), True)) & "</nro_dest>"

        '@Texto          ,Tamanho=60,Decimais=0
        '<xCpl_dest>4 Andar</xCpl_dest>
        wc_tagenvio += "<xCpl_dest>" & Trim(acentos(dr_def("d_complemento"), True)) & "</xCpl_dest>"

        '@Texto          ,Tamanho=60,Decimais=0
        '<xBairro_dest>Cidade Industrial</xBairro_dest>
        wc_tagenvio += "<xBairro_dest>" & Trim(acentos(dr_def("d_bairro"), True)) & "</xBairro_dest>"

        '@Inteiro       ,Tamanho=5,Decimais=0
        '<cMun_dest>3303302</cMun_dest>
        wc_tagenvio += "<cMun_dest>" & Trim(acentos(dr_def("d_cidadeibge"), True)) & "</cMun_dest>"

        '@Texto          ,Tamanho=60,Decimais=0
        '<xMun_dest>Niteroi</xMun_dest>
        wc_tagenvio += "<xMun_dest>" & Trim(acentos(dr_def("d_cidade"), True)) & "</xMun_dest>"

        '<UF_dest>RJ</UF_dest>
        wc_tagenvio += "<UF_dest>" & Trim(acentos(dr_def("d_estado"), True)) & "</UF_dest>"

        '@Inteiro       ,Tamanho=8,Decimais=0
        '<CEP_dest>21950550</CEP_dest>
        wc_tagenvio += "<CEP_dest>" & retorna_so_numeros(dr_def("d_CEP")) & "</CEP_dest>"

        '<cPais_dest>1058</cPais_dest>
        wc_tagenvio += "<cPais_dest>1058</cPais_dest>"

        '<xPais_dest>BRASIL</xPais_dest>
        wc_tagenvio += "<xPais_dest>BRASIL</xPais_dest>"


        '@Alfa          ,Tamanho=60,Decimais=0
        wc_tagenvio += "<Email_dest>" & Trim(dr_def("d_email")) & "</Email_dest>"

        '@Texto          ,Tamanho=30,Decimais=0
        wc_tagenvio += "</enderDest>"
        '@Alfa            ,Tamanho=1,Decimais=0
        wc_tagenvio += wc_ind_ie_dest
        '<IE_dest>59361133211</IE_dest>
        wc_tagenvio += wc_ie_dest

        ' The dest block closes here; the delivery and authorization blocks that follow are
        ' siblings of it.
        wc_tagenvio += "</dest>"

        dr_def = Nothing

        Dim dr_loja As DataRow
        dr_loja = dsNota.Tables("loja").Rows(0)

        'Informações para o Local da Entrega
        If dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop") = 5929 Then
            ' For CFOP 5929 the delivery place is the store itself, so every entrega field comes
            ' from the "loja" row and not from the recipient.
            wc_tagenvio += "<entrega>"
            wc_tagenvio += "<CNPJ_entr>" & retorna_so_numeros(dr_loja("cnpj")) & "</CNPJ_entr>"

            wc_tagenvio += "<xNome_entr>" & Trim(acentos(dr_loja("razaonfe"), True)) & "</xNome_entr>"

            wc_tagenvio += "<xLgr_entr>" & Trim(Trim(acentos(dr_loja("tipologradouro"), True)) & " " & Trim(acentos(dr_loja("logradouro"), True))) & "</xLgr_entr>"

            wc_tagenvio += "<nro_entr>" & Trim(acentos(dr_loja("numero"), True)) & "</nro_entr>"

            wc_tagenvio += "<xCpl_entr>" & Trim(acentos(dr_loja("complemento"), True)) & "</xCpl_entr>"

            wc_tagenvio += "<xBairro_entr>" & Trim(acentos(dr_loja("bairro"), True)) & "</xBairro_entr>"


            wc_tagenvio += "<cMun_entr>" & Trim(acentos(dr_loja("cidadeibge"), True)) & "</cMun_entr>"

            wc_tagenvio += "<xMun_entr>" & Trim(acentos(dr_loja("cidade"), True)) & "</xMun_entr>"

            wc_tagenvio += "<UF_entr>" & Trim(acentos(dr_loja("estado"), True)) & "</UF_entr>"

            wc_tagenvio += "<CEP_entr>" & retorna_so_numeros(dr_loja("CEP")) & "</CEP_entr>"

            wc_tagenvio += "<xPais_entr>BRASIL</xPais_entr>"

            wc_tagenvio += "</entrega>"

        End If

        dr_loja = Nothing


        ' A marketplace note gets a delivery block built from the recipient's data. The 5929
        ' exclusion keeps this block from being written a second time next to the store-based one.
        If stNFE.notamarketplace And dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop") <> 5929 Then
            Dim dr1 As DataRow
            dr1 = dsNota.Tables("nfe_cabec").Rows(0)

            wc_tagenvio += "<entrega>"
            ' A d_codpessoa other than 1 or 2 writes no CPF or CNPJ tag in the delivery block.
            Select Case dr1("d_codpessoa")
                Case 1
                    wc_tagenvio += "<CPF_entr>" & retorna_so_numeros(dr1("d_cpf")) & "</CPF_entr>"
                Case 2
                    wc_tagenvio += "<CNPJ_entr>" & retorna_so_numeros(dr1("d_cnpj")) & "</CNPJ_entr>"
            End Select


            wc_tagenvio += "<xNome_entr>" & Trim(acentos(dr1("d_razaonfe"), True)) & "</xNome_entr>"

            wc_tagenvio += "<xLgr_entr>" & Trim(Trim(acentos(dr1("d_tipologradouro"), True)) & " " & Trim(acentos(dr1("d_logradouro"), True))) & "</xLgr_entr>"

            wc_tagenvio += "<nro_entr>" & Trim(acentos(dr1("d_numero"), True)) & "</nro_entr>"

            wc_tagenvio += "<xCpl_entr>" & Trim(acentos(dr1("d_complemento"), True)) & "</xCpl_entr>"

            wc_tagenvio += "<xBairro_entr>" & Trim(acentos(dr1("d_bairro"), True)) & "</xBairro_entr>"


            wc_tagenvio += "<cMun_entr>" & Trim(acentos(dr1("d_cidadeibge"), True)) & "</cMun_entr>"

            wc_tagenvio += "<xMun_entr>" & Trim(acentos(dr1("d_cidade"), True)) & "</xMun_entr>"

            wc_tagenvio += "<UF_entr>" & Trim(acentos(dr1("d_estado"), True)) & "</UF_entr>"

            wc_tagenvio += "<CEP_entr>" & retorna_so_numeros(dr1("d_CEP")) & "</CEP_entr>"

            wc_tagenvio += "<xPais_entr>BRASIL</xPais_entr>"

            wc_tagenvio += "</entrega>"

            dr1 = Nothing


        End If


        ' One autXMLItem is written per row of nfe_autorizados. cod_pessoa 1 writes a CPF, and any
        ' other value writes a CNPJ. With no rows, no autXML wrapper is emitted at all.
        If dsNota.Tables("nfe_autorizados").Rows.Count <> 0 Then
            wc_tagenvio += "<autXML>"
            Dim dr_aut As DataRow
            For wc_int = 0 To dsNota.Tables("nfe_autorizados").Rows.Count - 1
                dr_aut = dsNota.Tables("nfe_autorizados").Rows(wc_int)
                wc_tagenvio += "<autXMLItem>"

                If dr_aut("cod_pessoa") = 1 Then
                    wc_tagenvio += "<CPF_aut>" & Trim(retorna_so_numeros(dr_aut("cpf"))) & "</CPF_aut>"
                Else
                    wc_tagenvio += "<CNPJ_aut>" & Trim(retorna_so_numeros(dr_aut("cnpj"))) & "</CNPJ_aut>"
                End If
                wc_tagenvio += "</autXMLItem>"
                dr_aut = Nothing
            Next
            wc_tagenvio += "</autXML>"

        End If


        ' Returns True unconditionally, just like the other two builders.
        Return True

    End Function


End Class
