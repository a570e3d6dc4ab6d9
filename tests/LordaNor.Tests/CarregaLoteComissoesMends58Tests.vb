' Carregar Arquivo under the old system 14 and the commission summary of a sale whose items are of two groups,
' reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

Public Class CarregaLoteComissoesMends58Tests
    Inherits TesteRibbon

    Private Function primeiro(wc_tabela As String) As Object
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") = 0 Then consulta("insert into " & wc_tabela & " (descricao) values ('BASICO')")
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' Inventários › Inventário Geral › Carregar Arquivo with the old system 14 looks each code up by its barcode.
    <Fact>
    Public Sub Carregar_arquivo_no_sistema_14_acha_o_produto()
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO LOTE 14', " & primeiro("marca") & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ")")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values ((select max(codigo) from modelo), " & primeiro("cor") & ", 'AZUL')")
        Dim wc_barras As String = "9" & Format(Now, "HHmmssfff")
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values ((select max(codigo) from modelo_cor), " & primeiro("tamanho") & ", '" & wc_barras & "')")
        Dim wn_produto As Integer = consulta("select max(codigo) as c from produto").Rows(0)("c")
        Dim wc_arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "LOTE" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".TXT")
        IO.File.WriteAllText(wc_arquivo, wc_barras & ";3" & vbCrLf)
        Dim wc_lido As String = ""
        Dim wc_pasta = Environment.CurrentDirectory
        VariaveisPublicas.wn_sistema_anterior = 14
        Try
            pela_ribbon("BarButtonItem34", Sub(f)
                                               If TypeOf f Is frmInventarios Then
                                                   CType(f, frmInventarios).cmdNovoInventarioGeral.PerformClick()
                                               ElseIf TypeOf f Is frmLojasSelecionar Then
                                                   Dim frm = CType(f, frmLojasSelecionar)
                                                   frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                                   clicar(f, frm.navSelecionar)
                                               ElseIf TypeOf f Is frmInventario Then
                                                   Dim frm = CType(f, frmInventario)
                                                   frm.cmdCarregarArquivo.PerformClick()
                                                   For Each dr As DataRow In frm.DsInventario.leitura.Rows
                                                       wc_lido &= dr("cod_produto").ToString & ":" & dr("qtde").ToString & ";"
                                                   Next
                                               ElseIf TypeOf f Is frmCarregaLote Then
                                                   Dim frm = CType(f, frmCarregaLote)
                                                   escolher(frm.RadioGroup2, 1)
                                                   escolher(frm.TextEdit1, ";")
                                                   escolher(frm.RadioGroup1, 0)
                                                   frm.cmdConfirma.PerformClick()
                                               Else
                                                   abrir_arquivo(f, wc_arquivo)
                                               End If
                                           End Sub)
        Finally
            VariaveisPublicas.wn_sistema_anterior = 0
            Environment.CurrentDirectory = wc_pasta
        End Try
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(wn_produto & ":3;", wc_lido)
    End Sub

    ' Comissões › Cálculos: a sale of 100 with items of two groups counts 100 once in its salesperson's total.
    <Fact>
    Public Sub Comissao_soma_a_venda_uma_vez_por_vendedor()
        Dim wc As String = Format(Now, "HHmmssfff")
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "COM " & wc)
        Dim wn_vendedor As Integer = novo("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values (@p0, @p1, 1, 5, 1)", "vendedor", "VEND " & wc, wn_loja)
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, vlliquido, vldesconto, bccomissao, cod_vendedor, pedido) values (@p0, 1, 1, @p1, '10:00', 100, 0, 100, @p2, 0)", "venda_cabec", wn_loja, Today, wn_vendedor)
        For Each wn_comissao As Integer In {5, 10}
            Dim wn_grupo As Integer = novo("insert into grupo (codigo, descricao, comissaogrupo) select isnull(max(codigo),0)+1, @p0, @p1 from grupo", "grupo", "GRUPO " & wn_comissao & " " & wc, wn_comissao)
            Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_grupo) values (@p0, @p1)", "modelo", "MODELO COM " & wc, wn_grupo)
            Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cor_aux) values (@p0, 'AZUL')", "modelo_cor", wn_modelo)
            Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, codbarras) values (@p0, @p1)", "produto", wn_cor, "C" & wn_comissao & wc)
            sql("insert into venda_item (cod_venda, cod_produto, qtde, precoliquido) values (@p0, @p1, 1, 50)", wn_venda, wn_produto)
        Next
        Dim wc_total As String = ""
        pela_ribbon("BarButtonItem70", Sub(f)
                                           If TypeOf f Is frmComissoesCalculos Then
                                               Dim frm = CType(f, frmComissoesCalculos)
                                               frm.dtInicio.DateTime = Today : frm.dtFinal.DateTime = Today
                                               frm.LookUpEdit2.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               For i = 0 To frm.GridView1.RowCount - 1
                                                   If frm.GridView1.GetRowCellValue(i, "cod_vendedor") = wn_vendedor Then
                                                       wc_total = CDec(frm.GridView1.GetRowCellValue(i, "total_venda")) & "/" & CDec(frm.GridView1.GetRowCellValue(i, "total_bccomissao"))
                                                   End If
                                               Next
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("100/100", wc_total)
    End Sub
End Class
