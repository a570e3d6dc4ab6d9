' Movimentação de Pedidos por Status: a hub order's status moves, listed by the period of their dates.
Imports System.Windows.Forms
Imports LordaNor

Public Class MovimentacaoPedidosTests
    Inherits TesteRibbon

    ' A move made today (Pedidos Marketplace's status change) is listed when the period is today alone, as the
    ' program's history dates carry no time of day.
    <Fact>
    Public Sub Movimento_de_hoje_no_periodo_de_hoje()
        sql("update mp_parametros set cod_lojavirtual=1 where cod_lojavirtual is null")
        sql("insert into mp_canal (codigo, descricao, descricaomp) values (9601, 'CANAL MOV', 'canalmov')")
        Dim wn_pedido As Integer = novo("insert into mp_pedido (cod_canal, cod_status, fnome, dtcompra, vltotal) values (9601, 1, 'PEDIDO MOV', @p0, 10)", "mp_pedido", Today)
        WebServiceLocal.frmMP_PedidoMudaStatus(1, wn_pedido, 1, 2, 1, 0, "MOVIDO HOJE", 0, 0)
        Dim wc_linha As String = ""
        pela_ribbon("BarButtonItem142", Sub(f)
                                            If TypeOf f Is frmMP_PedidosRecusa Then
                                                Dim frm = CType(f, frmMP_PedidosRecusa)
                                                frm.dtInicio.DateTime = Today
                                                frm.dtFinal.DateTime = Today
                                                frm.SimpleButton5.PerformClick()
                                                Dim tb As DataTable = frm.dsPedido.Tables("mp_statuspedidohistorico")
                                                For Each r As DataRow In tb.Select("fnome='PEDIDO MOV'")
                                                    Dim h = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(r))
                                                    wc_linha &= frm.GridView1.GetRowCellDisplayText(h, frm.GridColumn10) & ";" & frm.GridView1.GetRowCellDisplayText(h, frm.GridColumn12) & ";"
                                                Next
                                            End If
                                        End Sub)
        Assert.True("AGUARDANDO PROCESSAMENTO;MOVIDO HOJE;" = wc_linha, wc_linha & String.Join(";", wl_mensagens))
    End Sub

End Class
