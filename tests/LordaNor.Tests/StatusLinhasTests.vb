' The status tables no screen writes (status_geral, mp_statuspedido) as their readers read them, and the lookup
' stand-in's match of a bit column's value: through the ribbon's screens against the SQL Server stand-in.
Imports LordaNor

Public Class StatusLinhasTests
    Inherits TesteRibbon

    ' Cadastros › Vendedores with its filter cleared: the Status column (the bit ativo looked up in status_geral) reads
    ' ATIVO for an active seller and INATIVO for an inactive one.
    <Fact>
    Public Sub Vendedores_ativo_e_inativo_na_coluna_status()
        Dim wc_nome As String = "ST " & Format(Now, "HHmmssfff")
        consulta("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values ('" & wc_nome & "A', 1, 1, 5, 1)")
        consulta("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values ('" & wc_nome & "I', 1, 1, 5, 0)")
        Dim wc_status As New Dictionary(Of String, String)
        pela_ribbon("BarButtonItem327", Sub(f)
                                            Dim frm = CType(f, frmVendedores)
                                            frm.GridView1.ActiveFilterString = ""
                                            For i = 0 To frm.GridView1.RowCount - 1
                                                wc_status(frm.GridView1.GetRowCellValue(i, "descricao").ToString) = frm.GridView1.GetRowCellDisplayText(i, frm.colativo)
                                            Next
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal("ATIVO", wc_status(wc_nome & "A"))
        Assert.Equal("INATIVO", wc_status(wc_nome & "I"))
    End Sub

    ' Marketplace › Posição de Pedidos por Status lists the orders under their status's name (an inner join on mp_statuspedido).
    <Fact>
    Public Sub Posicao_por_status_lista_os_pedidos_novos()
        consulta("insert into mp_pedido (idplugg, cod_status, vlsubtotal, vltotal, dtcompra) values ('ST" & Format(Now, "HHmmssfff") & "', 1, 30, 30, '" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_novos As Integer = consulta("select count(*) from mp_pedido where cod_status=1").Rows(0)(0)
        Dim wo_qtd As Object = Nothing
        pela_ribbon("BarButtonItem147", Sub(f)
                                            Dim frm = CType(f, frmMP_GraficoStatus)
                                            For i = 0 To frm.GridView1.RowCount - 1
                                                If frm.GridView1.GetRowCellValue(i, "descricaocanal").ToString = "NOVO PEDIDO" Then wo_qtd = frm.GridView1.GetRowCellValue(i, "qtd")
                                            Next
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(wn_novos, CInt(wo_qtd))
    End Sub

End Class
