' The marketplace automation's rules: the stock footer (automatizacao_estoque) and the
' routing by highest stock in rotation (automatizacao_status).
Imports LordaNor

Public Class AutomatizacaoRodapeRodizioTests
    Inherits TesteRibbon

    ' An empty queue is the usual state: a stock sync last recorded two hours ago still turns the footer red.
    <Fact>
    Public Sub Rodape_com_fila_vazia_e_sincronizacao_parada()
        Dim wc_maquina As String = Windows.Forms.SystemInformation.ComputerName
        If consulta("select codigo from computadores where nome='" & wc_maquina & "'").Rows.Count = 0 Then
            sql("insert into computadores (nome, serie, autorizado) values (@p0, @p1, 1)", wc_maquina, Rotinas.serial_hd())
        End If
        Dim wn_computador As Integer = consulta("select codigo from computadores where nome='" & wc_maquina & "'").Rows(0)("codigo")
        Dim par As DataRow = consulta("select computador_estoque, sincro_estoque_data from mp_parametros").Rows(0)
        Try
            consulta("delete from mp_autofilaestoque")
            sql("update mp_parametros set computador_estoque=@p0, sincro_estoque_data=@p1", wn_computador, Now.AddMinutes(-120))
            Assert.True(automatizacao_estoque.verificacao_comunicacao())
            Assert.Equal("Atualização de Estoque Invativa", LordaNor.My.MyProject.Forms.frmInicial.lblAtualizacaoEstoqueMP.Text)
        Finally
            sql("update mp_parametros set computador_estoque=@p0, sincro_estoque_data=@p1", par.ItemArray)
        End Try
    End Sub

    ' Two stores tied on the highest stock: the one first in the rotation table (served longest ago) takes the order.
    <Fact>
    Public Sub Rodizio_escolhe_a_primeira_loja_empatada()
        Dim tbLojaAtende As New DataTable
        tbLojaAtende.Columns.Add("cod_loja", GetType(Integer))
        tbLojaAtende.Rows.Add(2)
        tbLojaAtende.Rows.Add(1)
        Dim tbMaiorEstoque As New DataTable
        tbMaiorEstoque.Columns.Add("codigo", GetType(Integer))
        tbMaiorEstoque.Columns.Add("atende", GetType(String))
        tbMaiorEstoque.Columns.Add("qtdtotal", GetType(Integer))
        tbMaiorEstoque.Rows.Add(1, "S", 5)
        tbMaiorEstoque.Rows.Add(2, "S", 5)
        Assert.Equal(2, automatizacao_status.retornar_loja_maior_estoque_rodizio(tbLojaAtende, tbMaiorEstoque))
    End Sub

End Class
