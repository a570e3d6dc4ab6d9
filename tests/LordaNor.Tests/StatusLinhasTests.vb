' The status tables no screen writes (status_geral, mp_statuspedido) as their readers read them, and the lookup
' stand-in's match of a bit column's value: through the ribbon's screens and the marketplace automation against the
' SQL Server stand-in and the hub stand-in.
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

End Class
