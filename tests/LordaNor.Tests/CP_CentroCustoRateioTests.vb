' Centro de Custo › Rateio: the shares are saved only when they add up to 100%.
Imports System.Windows.Forms
Imports LordaNor

Public Class CP_CentroCustoRateioTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Rateio_acima_de_100_nao_e_salvo()
        ' Two cost centers of store 1, both starting with a share of 0.
        sql("insert into cp_ccusto (cod_loja,descricao,vlrateio) values (1,'RATEIO A',0)")
        sql("insert into cp_ccusto (cod_loja,descricao,vlrateio) values (1,'RATEIO B',0)")
        ' Clears the message list, so the Contains check only sees messages raised by this test.
        wl_mensagens.Clear()
        pela_ribbon("BarButtonItem78", Sub(f)
                                           If TypeOf f Is frmCP_CentroCusto Then
                                               ' From the cost center screen the callback opens
                                               ' Rateio. The same callback then handles the Rateio
                                               ' form when it appears.
                                               nav(f, "navRateio")
                                           ElseIf TypeOf f Is frmCP_CentroCustoRateio Then
                                               ' 50% and 50.9%, the others 0: a total of 100.9%.
                                               Dim tb As DataTable = CType(ctl(f, "RelacaorateioBindingSource").DataSource, DataTable)
                                               For Each r As DataRow In tb.Rows
                                                   r("vlrateio") = If(r("descricao") = "RATEIO A", 50D, If(r("descricao") = "RATEIO B", 50.9D, 0D))
                                               Next
                                               nav(f, "navAtualizar")
                                           End If
                                       End Sub)
        Assert.Contains("Somatória de participação no rateio deve ser 100%.", wl_mensagens)
        ' RATEIO B still at 0 shows the refused total was not written.
        Assert.Equal(0D, CDec(sql("select vlrateio from cp_ccusto where descricao='RATEIO B'")))
    End Sub
End Class
