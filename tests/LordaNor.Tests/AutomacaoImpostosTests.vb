' Taxes of the note built by the automatic marketplace issue (automatizacao_status.calcular_impostos_auto).
Imports LordaNor

Public Class AutomacaoImpostosTests

    ''' <summary>
    ''' Builds an in-memory note with one item: store regime wn_regime, an order from SP with
    ''' freight 10, one CFOP row, one item of 100 at quantity 1, and a header with freight 10. The
    ''' tests pass 1 or 3 as the regime.
    ''' </summary>
    Private Function nota(wn_regime As Integer) As DataSet
        Dim ds As New DataSet
        Dim loja As DataTable = ds.Tables.Add("loja")
        loja.Columns.Add("cod_regime", GetType(Integer))
        loja.Rows.Add(wn_regime)
        Dim ped As DataTable = ds.Tables.Add("mp_pedido")
        ped.Columns.Add("vlfrete", GetType(Decimal))
        ped.Columns.Add("festado", GetType(String))
        ped.Rows.Add(10D, "SP")
        Dim cfop As DataTable = ds.Tables.Add("cfop")
        ' Each of the prefixes N_, S_ and Sub_ gets the same CST and rate columns. The loop below
        ' fills them with equal values, so the expected taxes are the same whichever prefix the
        ' calculation reads.
        For Each wc_p As String In {"N_", "S_", "Sub_"}
            For Each wc_c As String In {"icms_cst", "ipi_cst", "ipi_cstreducao", "pis_cst", "cofins_cst"}
                cfop.Columns.Add(wc_p & wc_c, GetType(String))
            Next
            For Each wc_c As String In {"icms_aliquota", "ipi_aliquota", "pis_aliquota", "cofins_aliquota"}
                cfop.Columns.Add(wc_p & wc_c, GetType(Decimal))
            Next
        Next
        For Each wc_c As String In {"optICMSTabelaNormal", "optICMSTabelaSimples", "optICMSTabelaSub"}
            cfop.Columns.Add(wc_c, GetType(Integer))
        Next
        cfop.Columns.Add("devolucao", GetType(Boolean))
        Dim r As DataRow = cfop.NewRow()
        For Each wc_p As String In {"N_", "S_", "Sub_"}
            r(wc_p & "icms_cst") = "00" : r(wc_p & "ipi_cst") = "50" : r(wc_p & "ipi_cstreducao") = "51"
            r(wc_p & "pis_cst") = "01" : r(wc_p & "cofins_cst") = "01"
            r(wc_p & "icms_aliquota") = 18D : r(wc_p & "ipi_aliquota") = 10D
            r(wc_p & "pis_aliquota") = 1.65D : r(wc_p & "cofins_aliquota") = 7.6D
        Next
        ' All three table flags start at 0, so the CFOP's own rates apply until a test sets one of
        ' them to 1.
        r("optICMSTabelaNormal") = 0 : r("optICMSTabelaSimples") = 0 : r("optICMSTabelaSub") = 0
        r("devolucao") = False
        cfop.Rows.Add(r)
        Dim itens As DataTable = ds.Tables.Add("nfe_itens")
        For Each wc_c As String In {"precoliquido", "baseicmsunitario", "baseicmstotal", "totalproduto", "totalprodutobruto", "reducaobase", "desconto", "qtd",
                                    "P_icms_aliquota", "P_icms_valor", "P_ipi_aliquota", "P_ipi_valor", "P_pis_aliquota", "P_pis_valor", "P_cofins_aliquota", "P_cofins_valor", "vl_ibpt"}
            itens.Columns.Add(wc_c, GetType(Decimal))
        Next
        For Each wc_c As String In {"P_icms_cst", "P_ipi_cst", "P_pis_cst", "P_cofins_cst"}
            itens.Columns.Add(wc_c, GetType(String))
        Next
        ' Only price, totals, reduction, discount, quantity and the IBPT value are filled. The
        ' base and P_ tax columns stay DBNull until calcular_impostos_auto writes them.
        Dim it As DataRow = itens.NewRow()
        it("precoliquido") = 100D : it("totalproduto") = 100D : it("totalprodutobruto") = 100D
        it("reducaobase") = 0D : it("desconto") = 0D : it("qtd") = 1D : it("vl_ibpt") = 0D
        itens.Rows.Add(it)
        Dim cab As DataTable = ds.Tables.Add("nfe_cabec")
        For Each wc_c As String In {"tot_frete", "tot_desconto", "tot_produtos", "tot_bc", "tot_icms", "tot_ipi", "tot_pis", "tot_cofins", "tot_nota", "voutras", "tot_ibpt"}
            cab.Columns.Add(wc_c, GetType(Decimal))
        Next
        ' Only the freight is set on the header. The other totals are left for the calculation,
        ' and the tests read tot_nota and tot_icms back from this row.
        Dim c As DataRow = cab.NewRow()
        c("tot_frete") = 10D
        cab.Rows.Add(c)
        Return ds
    End Function

    ' Simples nacional: ICMS on the product alone, IPI on the base that carries the freight.
    <Fact>
    Public Sub Simples_nacional()
        ' Worked numbers: the base is 100 + freight 10 = 110. ICMS is 18 % of 100 = 18, IPI is 10
        ' % of 110 = 11, PIS is 1.65 % of 100 = 1.65, and the note total is 100 + 10 + 11 = 121.
        Dim ds As DataSet = nota(1)
        Assert.True(automatizacao_status.calcular_impostos_auto(ds, "cfop"))
        Dim it As DataRow = ds.Tables("nfe_itens").Rows(0)
        Assert.Equal(110D, CDec(it("baseicmstotal")))
        Assert.Equal(18D, CDec(it("P_icms_valor")))
        Assert.Equal(11D, CDec(it("P_ipi_valor")))
        Assert.Equal(1.65D, CDec(it("P_pis_valor")))
        Assert.Equal(121D, CDec(ds.Tables("nfe_cabec").Rows(0)("tot_nota")))
    End Sub

    ' Lucro presumido: ICMS on the base with freight, IPI on the product alone.
    <Fact>
    Public Sub Lucro_presumido()
        ' This is the same note with regime 3. ICMS is 18 % of 110 = 19.8 and IPI is 10 % of 100 =
        ' 10, so the total is 100 + 10 + 10 = 120. The header's tot_icms equals the single item's
        ' 19.8.
        Dim ds As DataSet = nota(3)
        Assert.True(automatizacao_status.calcular_impostos_auto(ds, "cfop"))
        Dim it As DataRow = ds.Tables("nfe_itens").Rows(0)
        Assert.Equal(19.8D, CDec(it("P_icms_valor")))
        Assert.Equal(10D, CDec(it("P_ipi_valor")))
        Assert.Equal(120D, CDec(ds.Tables("nfe_cabec").Rows(0)("tot_nota")))
        Assert.Equal(19.8D, CDec(ds.Tables("nfe_cabec").Rows(0)("tot_icms")))
    End Sub

    ' When the CFOP asks for the table of states, the state's rate is used (the return rate for returns).
    <Fact>
    Public Sub Aliquota_da_tabela_de_estados()
        Dim ds As DataSet = nota(1)
        ' The regime-1 note is paired with the Simples flag. The nfe_estados table exists only in
        ' this test, so the other two tests do not depend on it.
        ds.Tables("cfop").Rows(0)("optICMSTabelaSimples") = 1
        Dim est As DataTable = ds.Tables.Add("nfe_estados")
        est.Columns.Add("sigla", GetType(String))
        est.Columns.Add("icms", GetType(Decimal))
        est.Columns.Add("icmsdevolucao", GetType(Decimal))
        est.Rows.Add("SP", 12D, 4D)
        ' 12.0F is a Single literal, the type this assertion compares against. With devolucao
        ' still False, SP's row yields its icms column, 12.
        Assert.Equal(12.0F, automatizacao_status.devolve_aliquota_icms_auto(ds, "cfop", "SP"))
        ' Only the return flag changes on the same DataSet, so the move from 12 to 4 comes from
        ' the icmsdevolucao column of the same SP row.
        ds.Tables("cfop").Rows(0)("devolucao") = True
        Assert.Equal(4.0F, automatizacao_status.devolve_aliquota_icms_auto(ds, "cfop", "SP"))
    End Sub

End Class
