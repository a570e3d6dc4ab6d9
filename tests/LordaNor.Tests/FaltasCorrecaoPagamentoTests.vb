' Modelos › Relatório da Grade with Ignorar Estoque Negativo, and the payment corrections that go through the payment dialog
' (Lançamentos não Conciliados › Corrigir, Operações de Venda › Detalhes › Corrigir), on sales and stock readings inserted
' as the stores' point-of-sale program leaves them.
Imports System.Windows.Forms
Imports LordaNor

Public Class FaltasCorrecaoPagamentoTests
    Inherits TesteRibbon

    Private Function sql(wc_sql As String, ParamArray wo() As Object) As Object
        Using cn As New SqlClient.SqlConnection(BancoTeste.conexao_direta())
            cn.Open()
            Using cm As New SqlClient.SqlCommand(wc_sql, cn)
                For i As Integer = 0 To wo.Length - 1
                    cm.Parameters.AddWithValue("p" & i, wo(i))
                Next
                Return cm.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function novo(wc_sql As String, wc_tabela As String, ParamArray wo() As Object) As Integer
        sql(wc_sql, wo)
        Return sql("select max(codigo) from " & wc_tabela)
    End Function

    ' Ignorar Estoque Negativo = Sim: the colour at -2 counts as 0, so the total is the other colour's 5 (3 with Não).
    <Fact>
    Public Sub Faltas_ignorando_estoque_negativo_conta_o_negativo_como_zero()
        Dim wc As String = "FN" & Format(Now, "HHmmssfff")
        Dim wn_marca As Integer = novo("insert into marca (descricao) values (@p0)", "marca", wc)
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values (@p0, @p1, 1, 1, 1, 1)", "modelo", wc, wn_marca)
        For Each wo() As Object In {New Object() {"PRETO", 5}, New Object() {"BRANCO", -2}}
            Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux, precocusto, precovenda) values (@p0, @p1, 40, 100)", "modelo_cor", wn_modelo, wo(0))
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
            sql("insert into estoque (cod_loja, cod_marca, cod_modelo, cod_produto, qtde) values (1, @p0, @p1, @p2, @p3)", wn_marca, wn_modelo, wn_produto, wo(1))
        Next
        sql("update loja set ativo=1")
        ' the models screen opens on its first supplier
        sql("insert into fornecedor (fantasia, razao) select 'FORN FALTAS', 'FORN FALTAS' where not exists (select 1 from fornecedor)")
        Dim wc_total As String = ""
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                CType(f, frmModelos).cmdFaltas.PerformClick()
                                                Dim frm = Application.OpenForms.Cast(Of Form).First(Function(p) p.Text = "rptRelatorioFaltasLand")
                                                wc_total = todos(frm).OfType(Of TextBox).Single().Lines.First(Function(l) l.StartsWith("Quantidade Total"))
                                                frm.Dispose()
                                            ElseIf TypeOf f Is frmProdutoFaltasOpcoes Then
                                                CType(f, frmProdutoFaltasOpcoes).optNegativo.EditValue = 1
                                                CType(f, frmProdutoFaltasOpcoes).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("Quantidade Total: 5", wc_total)
    End Sub

End Class
