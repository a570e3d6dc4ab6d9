' Tests of the NF-e routines (NFeRotinas, RotinasDados.inserir_bloco64_xml_nfe) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class NFeRotinasTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so these shared settings are written again before
    ''' every test in the class, and they stay set for any later code in the same process.
    ''' </summary>
    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 1
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    <Fact>
    Public Sub XML_da_nota_gravado_com_link_publico()
        ' a note row (as the voiding save makes it), then given an access key
        Dim tbNota As DataTable = WebServiceLocal.frmNFE_NotaSalvar_Inutilizacao(1, 1, 1, 990001, "<inut/>", "")
        ' The save reports success through a Boolean "vf" column in its first row, and the new
        ' note's code comes back in "codigo" of that same row.
        Assert.True(tbNota.Rows(0)("vf"))
        Dim wn_codnota As Integer = tbNota.Rows(0)("codigo")
        ' The key is "3526" plus the note code left-padded with zeros to 40 digits, 44 characters
        ' in all. Code 17 gives "3526", then 38 zeros, then "17", so each note gets its own key.
        Dim wc_chave As String = "3526" & wn_codnota.ToString.PadLeft(40, "0"c)
        Dim tbParam As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' The generic update needs two tables: one row naming the table, the operation and the key
        ' value, and one row for each field to set. Here the only field is chaveacesso of this
        ' note.
        Rotinas.tabelas_IUD_criar(tbParam, tbCampos)
        Rotinas.tabelas_IUD_inserirtabela(tbParam, "update", "nfe_cabec", "codigo", wn_codnota)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "nfe_cabec", "chaveacesso", "String", 0, Today, wc_chave, 0, False)
        Assert.True(WebServiceLocal.atualizar_tabelas_padrao(1, tbParam, tbCampos, "", "", 0).Rows(0)("vf"))

        Dim wc_link As String = NFeRotinas.montar_link_publico_xml(wc_chave, "xml.exemplo/nfe/")
        ' The first call for a note whose stored key matches succeeds. The later call with a
        ' different key must return False, which ties the save to the key already on nfe_cabec.
        Assert.True(RotinasDados.inserir_bloco64_xml_nfe(wn_codnota, wc_link, wc_chave, "<nfeProc/>"))

        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select linkxml from nfe_cabec where codigo=" & wn_codnota)
        Assert.Equal("xml.exemplo/nfe/" & wc_chave & ".xml", tb.Rows(0)("linkxml").ToString)
        tb = WebServiceLocal.carrega_cadastro_query(1, "select xmlsat from nfe_cabecxml where cod_tipo=1 and cod_cabec=" & wn_codnota)
        Assert.Equal("<nfeProc/>", tb.Rows(0)("xmlsat").ToString)

        ' another key for the same note is refused and changes nothing
        Assert.False(RotinasDados.inserir_bloco64_xml_nfe(wn_codnota, "outro", "9999", "<x/>"))
    End Sub

    <Fact>
    Public Sub Manifesto_de_ciencia_em_texto_INI()
        Dim wc_ini As String = NFeRotinas.criar_ini_envento_manifesto(1, "12345678000195", "3526CHAVE")
        Assert.Contains("[EVENTO001]" & vbCrLf, wc_ini)
        Assert.Contains("tpEvento=210210" & vbCrLf, wc_ini)
        Assert.Contains("cOrgao=91" & vbCrLf, wc_ini)
        Assert.Contains("chNFe=3526CHAVE" & vbCrLf, wc_ini)
    End Sub

    <Fact>
    Public Sub Descricao_do_item_segue_o_parametro()
        ' The first argument picks the layout. 1 keeps product and model and drops the model's
        ' trailing space, 2 adds colour and size, and 3 leaves the product out.
        Assert.Equal("TENIS RUNNER", NFeRotinas.montar_descricao_item_nfe(1, "TENIS", "RUNNER ", "AZUL", "40"))
        Assert.Equal("TENIS RUNNER AZUL 40", NFeRotinas.montar_descricao_item_nfe(2, "TENIS", "RUNNER", "AZUL", "40"))
        Assert.Equal("RUNNER AZUL 40", NFeRotinas.montar_descricao_item_nfe(3, "TENIS", "RUNNER", "AZUL", "40"))
    End Sub

    ' fusoHorario: sign, hours and minutes of the zone's offset on the date (this machine's UTC gives +00:00).
    <Fact>
    Public Sub Fuso_horario_com_sinal()
        ' The offset is compared on this fixed date rather than today, so zones with daylight
        ' saving are checked against the offset that applies on that day.
        Dim wd_data As Date = #1/15/2024 10:00:00 AM#
        Dim wc_fuso As String = RotinasNFE.retorna_fuso_nfe(wd_data)
        Assert.Matches("^[+-]\d\d:\d\d$", wc_fuso)
        ' Local time plus the returned suffix must parse back to the machine's own offset. For
        ' example, a zone at three hours behind UTC must yield "-03:00".
        Assert.Equal(TimeZone.CurrentTimeZone.GetUtcOffset(wd_data), DateTimeOffset.Parse("2024-01-15T10:00:00" & wc_fuso, Globalization.CultureInfo.InvariantCulture).Offset)
    End Sub

End Class
