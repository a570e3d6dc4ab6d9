' Scanning the products of an order on the picking screen (frm_MP_Picking.buscar_produto).
Imports LordaNor

Public Class PickingTests

    <Fact>
    Public Sub Leitura_marca_uma_unidade_por_vez_ate_a_quantidade_do_item()
        Using frm As New frm_MP_Picking
            Dim tb As DataTable = frm.dsTabelas.Tables.Add("mp_pedidoitem")
            For Each wc_c As String In {"codEAN", "codbarras", "codproprio"}
                tb.Columns.Add(wc_c, GetType(String))
            Next
            tb.Columns.Add("qtd", GetType(Integer))
            tb.Columns.Add("bipado", GetType(Integer))
            tb.Rows.Add("7891000000011", "1001", "A1", 1, 0)
            tb.Rows.Add("7891000000028", "1002", "A2", 2, 0)

            Assert.True(frm.buscar_produto("1002"))
            Assert.True(frm.buscar_produto("A2"))
            ' The second item is complete and the code belongs to no other item.
            Assert.False(frm.buscar_produto("7891000000028"))
            Assert.False(frm.buscar_produto("999"))
            Assert.Equal(2, tb.Rows(1)("bipado"))
            Assert.Equal(0, tb.Rows(0)("bipado"))
            Assert.Equal("2", frm.lblbipadotot.Text)
            Assert.Equal("3", frm.lblqtdtot.Text)
        End Using
    End Sub

End Class
