' The commission summary of a sale whose items are of two groups, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

Public Class ComissoesCalculosTests
    Inherits TesteRibbon

    ' Comissões › Cálculos: a sale of 100 with items of two groups counts 100 once in its salesperson's total.
    <Fact>
    Public Sub Comissao_soma_a_venda_uma_vez_por_vendedor()
        ' A time stamp down to the millisecond keeps this run's store, seller, group and barcode
        ' names apart from rows that earlier runs left in the same database.
        Dim wc As String = Format(Now, "HHmmssfff")
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "COM" & wc)
        Dim wn_vendedor As Integer = novo("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values (@p0, @p1, 1, 5, 1)", "vendedor", "VEND " & wc, wn_loja)
        ' The sale's net value and commission base are both 100, the same as the two items of 50
        ' inserted below.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, vlliquido, vldesconto, bccomissao, cod_vendedor, pedido) values (@p0, 1, 1, @p1, '10:00', 100, 0, 100, @p2, 0)", "venda_cabec", wn_loja, Today, wn_vendedor)
        For Each wn_comissao As Integer In {5, 10}
            ' The group's code is one past the highest existing one, worked out inside the same
            ' insert. Its commission is 5 or 10, so the sale's two items fall into groups with
            ' different rates.
            Dim wn_grupo As Integer = novo("insert into grupo (codigo, descricao, comissaogrupo) select isnull(max(codigo),0)+1, @p0, @p1 from grupo", "grupo", "GRUPO " & wn_comissao & " " & wc, wn_comissao)
            Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_grupo) values (@p0, @p1)", "modelo", "MODELO COM " & wc, wn_grupo)
            Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, codbarras) values (@p0, @p1)", "produto", wn_cor, "C" & wn_comissao & wc)
            ' One item of 50 per group gives the sale two item rows. The asserted 100/100 shows
            ' the header's 100 counted once, not once per item row, which would give 200.
            sql("insert into venda_item (cod_venda, cod_produto, qtde, precoliquido) values (@p0, @p1, 1, 50)", wn_venda, wn_produto)
        Next
        Dim wc_total As String = ""
        pela_ribbon("BarButtonItem70", Sub(f)
                                           If TypeOf f Is frmComissoesCalculos Then
                                               Dim frm = CType(f, frmComissoesCalculos)
                                               frm.dtInicio.DateTime = Today : frm.dtFinal.DateTime = Today
                                               frm.LookUpEdit2.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               ' Every grid row is scanned, and the one whose
                                               ' cod_vendedor is this test's seller gives
                                               ' total_venda and total_bccomissao, joined as
                                               ' total/base.
                                               For i = 0 To frm.GridView1.RowCount - 1
                                                   If frm.GridView1.GetRowCellValue(i, "cod_vendedor") = wn_vendedor Then
                                                       wc_total = CDec(frm.GridView1.GetRowCellValue(i, "total_venda")) & "/" & CDec(frm.GridView1.GetRowCellValue(i, "total_bccomissao"))
                                                   End If
                                               Next
                                           End If
                                       End Sub)
        ' Comparing the joined messages with an empty string puts any message the screens showed
        ' into the failure text.
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("100/100", wc_total)
    End Sub
End Class
