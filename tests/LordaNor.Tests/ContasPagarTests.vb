' Accounts payable on a new database: what the cost centre, group and subgroup screens save is what a new bill offers.
Imports LordaNor

Public Class ContasPagarTests

    Private Const wn_reg As Integer = 2026570

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = wn_reg
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.codigo = 1
    End Sub

    ' A new bill lists only active cost centres and active subgroups with no DRE id, and its instalments need a title location.
    <Fact>
    Public Sub Conta_nova_oferece_centro_de_custo_e_subgrupo_gravados_pelas_telas()
        Dim wc_sufixo As String = Format(Now, "HHmmssfff")
        ' Groups that other tests insert with SQL have no order, which the program's own saves always give.
        WebServiceLocal.carrega_cadastro_query(wn_reg, "update cp_grupo set ordem=codigo where ordem is null")
        Assert.True(CBool(WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(wn_reg, 0, "CC " & wc_sufixo, 1, False, 0, 0).Rows(0)("vf")))
        Assert.True(CBool(WebServiceLocal.frmCP_GrupoManutencao_UI(wn_reg, 0, "GRUPO " & wc_sufixo, 0).Rows(0)("vf")))
        Dim wn_grupo As Integer = WebServiceLocal.carrega_cadastro_padrao_string(wn_reg, "cp_grupo", "codigo", "descricao", "GRUPO " & wc_sufixo).Rows(0)("codigo")
        Assert.True(CBool(WebServiceLocal.frmCP_SubgrupoManutencao_UI(wn_reg, 0, "SUB " & wc_sufixo, wn_grupo, False, 0, 1).Rows(0)("vf")))

        stPagarNota.codnota = 0
        stPagarNota.codigofornecedor = 0
        Using frm As New frmNotasLancar
            Assert.True(frm.carrega_dataset())
            Assert.Contains("CC " & wc_sufixo, frm.tbCentroCusto.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("descricao"))))
            Dim tbSubgrupos As DataTable = frm.SelecionagrupoBindingSource.DataSource
            Assert.Contains("SUB " & wc_sufixo, tbSubgrupos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("descricao_subgrupo"))))
            Assert.NotEqual(0, frm.tbLocalTitulo.Rows.Count)
        End Using
    End Sub

End Class
