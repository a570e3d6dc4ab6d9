' Builds three sections of an NF-e request by appending tagged text to the shared string
' wc_tagenvio: the ide identification block, the emitter block, and the recipient block with
' optional delivery and authorized-party entries. Every value is read from the first row of tables
' in dsNota ("nfe_cabec", "loja", "nfe_cfop", "nfe_autorizados"), so those tables must hold at
' least one row before these functions run, or Rows(0) throws. Each function only appends and
' never clears wc_tagenvio, so the order in which callers invoke them fixes the order of the
' blocks. All three return True on every path that completes.
Imports RestSharp
Imports System.Net.Http
Imports System.Xml.Serialization
Imports System.ServiceModel


Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the ide block from the header, store and CFOP first rows, plus the form-level
    ''' wd_datahoraemissao and wc_ambiente, which must be set beforehand.
    ''' </summary>
    Function montagem_IDE() As Boolean

        ' Random.Next excludes its upper bound, so cNF falls in 1..99999.
        Dim n_codigo As Integer = GetRandom()
        ' Implicit conversion with no zero padding, so 42 becomes "42".
        Dim c_codigos As String = n_codigo

        Dim row As DataRow = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<ide>"

        wc_tagenvio += "<cNF>" & c_codigos & "</cNF>"
        ' cUF is the first two characters of the store's IBGE city code; for example, "1234567"
        ' gives "12".
        wc_tagenvio += "<cUF>" & Mid(dsNota.Tables("loja").Rows(0).Item("cidadeibge"), 1, 2) & "</cUF>"

        wc_tagenvio += "<natOp>" & Trim(acentos(row.Item("natop"), True)) & "</natOp>"
        wc_tagenvio += "<mod>55</mod>"
        wc_tagenvio += "<serie>" & row.Item("serie") & "</serie>"
        wc_tagenvio += "<nNF>" & row.Item("nota") & "</nNF>"
        wc_tagenvio += "<dhEmi>" & retorna_data_nfe(wd_datahoraemissao) & "</dhEmi>"
        wc_tagenvio += "<fusoHorario>" & retorna_fuso_nfe(wd_datahoraemissao) & "</fusoHorario>"

        ' The entrada flag on the first CFOP row chooses tpNf: True writes 0, anything else writes
        ' 1.
        If dsNota.Tables("nfe_cfop").Rows(0).Item("entrada") = True Then
            wc_tagenvio += "<tpNf>0</tpNf>"
        Else
            wc_tagenvio += "<tpNf>1</tpNf>"
        End If

        ' A store state equal to the recipient state gives 1. Otherwise CFOP 5929 still forces 1
        ' and every other CFOP gives 2. For example, store "SP", recipient "RJ" and cod_cfop 5102
        ' give 2, while the same states with 5929 give 1.
        If dsNota.Tables("loja").Rows(0).Item("estado") = row.Item("d_estado") Then
            wc_tagenvio += "<idDest>1</idDest>"
        Else
            If dsNota.Tables("nfe_cabec").Rows(0).Item("cod_cfop") = 5929 Then
                wc_tagenvio += "<idDest>1</idDest>"
            Else
                wc_tagenvio += "<idDest>2</idDest>"
            End If
        End If

        ' The full IBGE code is written here without Trim or acentos, unlike cMun in the emitter
        ' block.
        wc_tagenvio += "<cMunFg>" & dsNota.Tables("loja").Rows(0).Item("cidadeibge") & "</cMunFg>"
        wc_tagenvio += "<tpImp>1</tpImp>"
        wc_tagenvio += "<tpEmis>1</tpEmis>"

        '**************************************************************
        '*  1 = Producao, 2 = Homologacao                             *
        '**************************************************************
        wc_tagenvio += "<tpAmb>" & wc_ambiente & "</tpAmb>"
        ' finNFe is copied unchanged from the first CFOP row.
        wc_tagenvio += "<finNFe>" & dsNota.Tables("nfe_cfop").Rows(0).Item("finNFE") & "</finNFe>"

        ' ####>tag indFinal (Pessoa Fisica)
        '   indFinal 1 = Sim  0 = Não
        If dsNota.Tables("nfe_cabec").Rows(0).Item("d_codpessoa") = 1 Then
            ' Any d_codpessoa other than 1 falls through to the d_ie check, where only a trimmed
            ' value of exactly "NC" marks a final consumer.
            wc_tagenvio += "<indFinal>1</indFinal>"
        Else
            ' ####>tag indFinal (Pessoa Juridica)
            '   indFinal 1 = Sim  0 = Não
            If Trim(dsNota.Tables("nfe_cabec").Rows(0).Item("d_ie")) = "NC" Then
                wc_tagenvio += "<indFinal>1</indFinal>"
            Else
                wc_tagenvio += "<indFinal>0</indFinal>"
            End If
        End If

        ' Indicador de Presença do Comprador (indPres)
        wc_tagenvio += "<indPres>0</indPres>"

        ' Tag referenciada
        wc_tagenvio += retorna_string_ref()

        ' The text from retorna_string_ref is appended just before this closing tag, so any
        ' referenced-document content ends up inside ide.
        wc_tagenvio += "</ide>"

        ' Clearing the local reference does not touch the row inside dsNota.
        row = Nothing

        Return True

    End Function

    ''' <summary>
    ''' The Static local keeps one Random for this form instance, so repeated calls continue one
    ''' sequence and are not reseeded on each call.
    ''' </summary>
    Public Function GetRandom() As Integer
        Static rn As Random = New Random()
        Return rn.Next(1, 100000)
    End Function

    ''' <summary>
    ''' Writes the emitter block from the first "loja" row; the same row also supplies the ide
    ''' cUF/cMunFg and the CFOP 5929 delivery block.
    ''' </summary>
    Function montagem_emit() As Boolean

        Dim Fone_1 As String = ""
        Dim Fone_2 As String = ""

        Dim row As DataRow = dsNota.Tables("loja").Rows(0)
        wc_tagenvio += "<emit>"

        ' retorna_so_numeros reduces the CNPJ to its digits before writing.
        wc_tagenvio += "<CNPJ_emit>" & retorna_so_numeros(row.Item("cnpj")) & "</CNPJ_emit>"

        wc_tagenvio += "<xNome>" & Trim(acentos(row.Item("razaonfe"), True)) & "</xNome>"

        wc_tagenvio += "<enderEmit>"
        ' Type and street name are joined with a space, and the outer Trim removes that space when
        ' either part is empty; "RUA" and "" give "RUA".
        wc_tagenvio += "<xLgr>" & Trim(Trim(acentos(row.Item("tipologradouro"), True)) + " " + Trim(acentos(row.Item("logradouro"), True))) & "</xLgr>"
        wc_tagenvio += "<nro>" & Trim(acentos(row.Item("numero"), True)) & "</nro>"
        wc_tagenvio += "<xCpl>" & Trim(acentos(row.Item("complemento"), True)) & "</xCpl>"
        wc_tagenvio += "<xBairro>" & Trim(acentos(row.Item("bairro"), True)) & "</xBairro>"

        wc_tagenvio += "<cMun>" & Trim(acentos(row.Item("cidadeibge"), True)) & "</cMun>"
        wc_tagenvio += "<xMun>" & Trim(acentos(row.Item("cidade"), True)) & "</xMun>"
        wc_tagenvio += "<UF>" & Trim(acentos(row.Item("estado"), True)) & "</UF>"

        wc_tagenvio += "<CEP>" & retorna_so_numeros(row.Item("CEP")) & "</CEP>"
        ' The country code and name are fixed constants for every emitter.
        wc_tagenvio += "<cPais>1058</cPais>"
        wc_tagenvio += "<xPais>BRASIL</xPais>"
        ' Both variables come from the same "fone" column, so fone and fax always carry the same
        ' digits and are either both written or both omitted.
        Fone_1 = retorna_so_numeros(row.Item("fone"))
        Fone_2 = retorna_so_numeros(row.Item("fone"))
        Fone_1 = Trim(Fone_1)
        Fone_2 = Trim(Fone_2)
        If Fone_1 <> "" Then
            wc_tagenvio += "<fone>" & retorna_so_numeros(row.Item("fone")) & "</fone>"
        End If
        If Fone_2 <> "" Then
            wc_tagenvio += "<fax>" & retorna_so_numeros(row.Item("fone")) & "</fax>"
        End If
        wc_tagenvio += "</enderEmit>"

        ' The state registration is reduced to digits, so a value such as "ISENTO" would produce
        ' an empty IE.
        wc_tagenvio += "<IE>" & retorna_so_numeros(row.Item("ie")) & "</IE>"

        ' CRT is copied as stored in cod_regime, with no validation.
        wc_tagenvio += "<CRT>" & row.Item("cod_regime") & "</CRT>"

        wc_tagenvio += "</emit>"

        row = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Writes the recipient block and then, depending on CFOP and a public flag, an optional
    ''' entrega block and an optional autXML list.
    ''' </summary>
    Function montagem_dest() As Boolean

        Dim r_cgc_cpf As String = ""
        Dim r_razao_social As String = ""
        Dim r_indicador_ie As String = ""
        Dim r_ie As String = ""
        Dim i As Integer

        Dim row As DataRow = dsNota.Tables("nfe_cabec").Rows(0)

        wc_tagenvio += "<dest>"

        ' "1" uses the recipient's real document and name. "2" substitutes fixed test values but
        ' keeps the real address. Any other value leaves the document, name and indicator empty,
        ' so dest holds only the address.
        Select Case wc_ambiente
            Case "1"
                ' A d_codpessoa other than 1 or 2 leaves both the document and the indicator
                ' empty.
                Select Case row.Item("d_codpessoa")
                    Case 1 ' Pessoa Fisica
                        r_cgc_cpf = "<CPF_dest>" & retorna_so_numeros(row.Item("d_cpf")) & "</CPF_dest>"
                        r_indicador_ie = "<indIEDest>9</indIEDest>"
                    Case 2 ' Pessoa Juridica
                        r_cgc_cpf = "<CNPJ_dest>" & retorna_so_numeros(row.Item("d_cnpj")) & "</CNPJ_dest>"
                        ' A trimmed d_ie of "ISENTO" gives 2 and "NC" gives 9. Anything else,
                        ' including an empty value, is treated as a taxpayer: it gives 1 and adds
                        ' IE_dest with the digits of d_ie.
                        Select Case Trim(row.Item("d_ie"))
                            Case "ISENTO" ' Isento
                                r_indicador_ie = "<indIEDest>2</indIEDest>"
                            Case "NC" ' Não Contribuinte
                                r_indicador_ie = "<indIEDest>9</indIEDest>"
                            Case Else ' Contribuinte
                                r_indicador_ie = "<indIEDest>1</indIEDest>"
                                r_cgc_cpf = "<CNPJ_dest>" & retorna_so_numeros(row.Item("d_cnpj")) & "</CNPJ_dest>"
                                r_ie = "<IE_dest>" & retorna_so_numeros(row.Item("d_ie")) & "</IE_dest>"
                        End Select
                End Select
                r_razao_social = "<xNome_dest>" & Trim(acentos(row.Item("d_razaonfe"), True)) & "</xNome_dest>"
            Case "2"
                ' Homologation always sends this fixed CNPJ and notice name, even for a person, so
                ' CPF_dest is never written in this environment.
                r_cgc_cpf = "<CNPJ_dest>99999999000191</CNPJ_dest>"
                r_razao_social = "<xNome_dest>NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL</xNome_dest>"
                Select Case row.Item("d_codpessoa")
                    Case 1 ' Pessoa Fisica
                        r_indicador_ie = "<indIEDest>9</indIEDest>"
                    Case 2 ' Pessoa Juridica
                        Select Case Trim(row.Item("d_ie"))
                            Case "ISENTO" ' Isento
                                r_indicador_ie = "<indIEDest>2</indIEDest>"
                            Case "NC" ' Não Contribuinte
                                r_indicador_ie = "<indIEDest>9</indIEDest>"
                            Case Else
                                ' In homologation the taxpayer case still gives 2 and leaves r_ie
                                ' empty, so IE_dest is never sent there.
                                r_indicador_ie = "<indIEDest>2</indIEDest>"
                        End Select
                End Select
        End Select

        ' Document and name precede enderDest, while the indicator and IE are appended only after
        ' enderDest closes.
        wc_tagenvio += r_cgc_cpf
        wc_tagenvio += r_razao_social
        wc_tagenvio += "<enderDest>"

        wc_tagenvio += "<xLgr_dest>" & Trim(Trim(acentos(row.Item("d_tipologradouro"), True)) + " " + Trim(acentos(row.Item("d_logradouro"), True))) & "</xLgr_dest>"
        wc_tagenvio += "<nro_dest>" & Trim(acentos(row.Item("d_numero"), True)) & "</nro_dest>"
        wc_tagenvio += "<xCpl_dest>" & Trim(acentos(row.Item("d_complemento"), True)) & "</xCpl_dest>"
        wc_tagenvio += "<xBairro_dest>" & Trim(acentos(row.Item("d_bairro"), True)) & "</xBairro_dest>"
        wc_tagenvio += "<cMun_dest>" & Trim(acentos(row.Item("d_cidadeibge"), True)) & "</cMun_dest>"
        wc_tagenvio += "<xMun_dest>" & Trim(acentos(row.Item("d_cidade"), True)) & "</xMun_dest>"
        wc_tagenvio += "<UF_dest>" & Trim(acentos(row.Item("d_estado"), True)) & "</UF_dest>"
        wc_tagenvio += "<CEP_dest>" & retorna_so_numeros(row.Item("d_CEP")) & "</CEP_dest>"

        wc_tagenvio += "<cPais_dest>1058</cPais_dest>"
        wc_tagenvio += "<xPais_dest>BRASIL</xPais_dest>"
        ' CStr throws on a DBNull, so d_email must hold a value, though an empty string is
        ' accepted.
        wc_tagenvio += "<Email_dest>" & Trim(CStr(row.Item("d_email"))) & "</Email_dest>"
        wc_tagenvio += "</enderDest>"

        wc_tagenvio += r_indicador_ie
        wc_tagenvio += r_ie

        wc_tagenvio += "</dest>"

        row = Nothing

        '** Inicio Entrega
        Dim rowloja As DataRow = dsNota.Tables("loja").Rows(0)

        'CFOP para Marketplace é 5929
        If dsNota.Tables("nfe_cabec").Rows(0).Item("cod_cfop") = 5929 Then

            ' For CFOP 5929 the delivery address is the store's own data. This block has no
            ' cPais_entr, only xPais_entr.
            wc_tagenvio += "<entrega>"
            wc_tagenvio += "<CNPJ_entr>" & retorna_so_numeros(rowloja.Item("cnpj")) & "</CNPJ_entr>"

            wc_tagenvio += "<xNome_entr>" & Trim(acentos(rowloja.Item("razaonfe"), True)) & "</xNome_entr>"

            wc_tagenvio += "<xLgr_entr>" & Trim(Trim(acentos(rowloja.Item("tipologradouro"), True)) + " " + Trim(acentos(rowloja.Item("logradouro"), True))) & "</xLgr_entr>"
            wc_tagenvio += "<nro_entr>" & Trim(acentos(rowloja.Item("numero"), True)) & "</nro_entr>"
            wc_tagenvio += "<xCpl_entr>" & Trim(acentos(rowloja.Item("complemento"), True)) & "</xCpl_entr>"
            wc_tagenvio += "<xBairro_entr>" & Trim(acentos(rowloja.Item("bairro"), True)) & "</xBairro_entr>"

            wc_tagenvio += "<cMun_entr>" & Trim(acentos(rowloja.Item("cidadeibge"), True)) & "</cMun_entr>"
            wc_tagenvio += "<xMun_entr>" & Trim(acentos(rowloja.Item("cidade"), True)) & "</xMun_entr>"
            wc_tagenvio += "<UF_entr>" & Trim(acentos(rowloja.Item("estado"), True)) & "</UF_entr>"
            wc_tagenvio += "<CEP_entr>" & retorna_so_numeros(rowloja.Item("CEP")) & "</CEP_entr>"
            wc_tagenvio += "<xPais_entr>BRASIL</xPais_entr>"
            wc_tagenvio += "</entrega>"
        End If

        rowloja = Nothing

        'Se não for Marketplace
        If ((VariaveisPublicas.stNFE.notamarketplace) And (dsNota.Tables("nfe_cabec").Rows(0).Item("cod_cfop") <> 5929)) Then

            ' This runs only when notamarketplace is set and the CFOP is not 5929, so it and the
            ' block above exclude each other and at most one entrega is written.
            Dim rowcab As DataRow = dsNota.Tables("nfe_cabec").Rows(0)

            wc_tagenvio += "<entrega>"

            ' A d_codpessoa other than 1 or 2 writes the entrega without a CPF or CNPJ tag.
            Select Case rowcab.Item("d_codpessoa")
                Case 1
                    wc_tagenvio += "<CPF_entr>" & retorna_so_numeros(rowcab.Item("d_cpf")) & "</CPF_entr>"
                Case 2
                    wc_tagenvio += "<CNPJ_entr>" & retorna_so_numeros(rowcab.Item("d_cnpj")) & "</CNPJ_entr>"
            End Select

            wc_tagenvio += "<xNome_entr>" & Trim(acentos(rowcab.Item("d_razaonfe"), True)) & "</xNome_entr>"

            wc_tagenvio += "<xLgr_entr>" & Trim(Trim(acentos(rowcab.Item("d_tipologradouro"), True)) + " " + Trim(acentos(rowcab.Item("d_logradouro"), True))) & "</xLgr_entr>"
            wc_tagenvio += "<nro_entr>" & Trim(acentos(rowcab.Item("d_numero"), True)) & "</nro_entr>"
            wc_tagenvio += "<xCpl_entr>" & Trim(acentos(rowcab.Item("d_complemento"), True)) & "</xCpl_entr>"
            wc_tagenvio += "<xBairro_entr>" & Trim(acentos(rowcab.Item("d_bairro"), True)) & "</xBairro_entr>"

            wc_tagenvio += "<cMun_entr>" & Trim(acentos(rowcab.Item("d_cidadeibge"), True)) & "</cMun_entr>"
            wc_tagenvio += "<xMun_entr>" & Trim(acentos(rowcab.Item("d_cidade"), True)) & "</xMun_entr>"
            wc_tagenvio += "<UF_entr>" & Trim(acentos(rowcab.Item("d_estado"), True)) & "</UF_entr>"

            wc_tagenvio += "<CEP_entr>" & retorna_so_numeros(rowcab.Item("d_CEP")) & "</CEP_entr>"
            wc_tagenvio += "<xPais_entr>BRASIL</xPais_entr>"
            wc_tagenvio += "</entrega>"

            rowcab = Nothing

        End If

        ' The row count acts as a Boolean: zero omits autXML entirely, and any positive count
        ' writes one autXMLItem per row.
        If dsNota.Tables("nfe_autorizados").Rows.Count Then
            wc_tagenvio += "<autXML>"
            For i = 0 To dsNota.Tables("nfe_autorizados").Rows.Count - 1
                Dim row_aut As DataRow = dsNota.Tables("nfe_autorizados").Rows(i)

                wc_tagenvio += "<autXMLItem>"

                ' Only cod_pessoa 1 writes a CPF; every other value, not just 2, writes the CNPJ
                ' column.
                If row_aut.Item("cod_pessoa") = 1 Then ' Pessoa Fisica
                    wc_tagenvio += "<CPF_aut>" & Trim(retorna_so_numeros(row_aut.Item("cpf"))) & "</CPF_aut>"
                Else '                                 Pessoa Juridica
                    wc_tagenvio += "<CNPJ_aut>" & Trim(retorna_so_numeros(row_aut.Item("cnpj"))) & "</CNPJ_aut>"
                End If

                wc_tagenvio += "</autXMLItem>"

                row_aut = Nothing

            Next i
            wc_tagenvio += "</autXML>"
        End If

        ' The function returns True once all tags are appended; errors surface only as exceptions
        ' raised earlier.
        Return True

    End Function

End Class
