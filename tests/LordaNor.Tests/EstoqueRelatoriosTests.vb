' Stock reports opened from the main window's ribbon, on stock that the program's own screens made.
Imports System.Windows.Forms
Imports LordaNor

Public Class EstoqueRelatoriosTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Returns the lowest codigo in the named table. If the table is empty, it first inserts a row
    ''' with descricao 'BASICO', so every lookup the tests fill has at least one value. The name is
    ''' joined into the SQL as given, so it must be a table with codigo and descricao columns.
    ''' </summary>
    Private Function primeiro(wc_tabela As String) As Object
        ' Counting before inserting means only the first call on an empty table adds a row. Later
        ' calls find n > 0 and only read min(codigo).
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") = 0 Then consulta("insert into " & wc_tabela & " (descricao) values ('BASICO')")
        ' Repeated calls return the same code as long as no lower code is added. That way the
        ' product form later gets the same group, genre, category and colour that were seeded
        ' here.
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' A model saved by its screen is picked for a count, and the count's stock is what the stock report lists.
    <Fact>
    Public Sub Modelo_novo_inventariado_aparece_no_relatorio_de_estoque()
        ' A supplier is added only when none exists; an existing one is left as it is.
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN ESTOQUE', 'FORN ESTOQUE')")
        ' A unit's code is given by its save, as Unidade's own screen does.
        If consulta("select count(*) as n from unidade").Rows(0)("n") = 0 Then consulta("insert into unidade (codigo, descricao) values (1, 'PAR')")
        ' Each lookup table the product screen uses is seeded here, so every later primeiro call
        ' yields a code. That includes tamanho, which the size answer needs.
        For Each wc In {"cor", "grupo", "genero", "categoria", "subcategoria", "colecao", "tamanho"}
            primeiro(wc)
        Next
        ' Format(Now, "HHmmssfff") adds hours to milliseconds, for example "MARCA INV 143015123".
        ' This keeps the brand apart from brands left by earlier runs, so the report filtered by
        ' it lists only this test's model.
        Dim wc_marca As String = "MARCA INV " & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        ' The code is read back by description, which relies on the time-stamped name being
        ' unique.
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        Dim wn_tamanho As Integer = primeiro("tamanho")
        ' cod_modelo is set to -1 before the command. The value read after the command can then
        ' only be one set while it ran. If no save sets it, the model search in the count finds
        ' nothing.
        stProduto.cod_modelo = -1
        ' One callback drives every screen the command leads to, choosing by form type. The models
        ' list starts a new product, the size chooser gets one size row, and the product form is
        ' filled and its buttons pressed.
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).cmdNovoProduto.PerformClick()
                                            ElseIf TypeOf f Is frmTamanhoEscolher Then
                                                ' The size choice is answered by adding a row to the
                                                ' shared tbTamanhoAux table rather than through a
                                                ' grid. The row carries codigo, descricao and ordem,
                                                ' with codigo the seeded size.
                                                Dim rw As DataRow = VariaveisPublicas.tbTamanhoAux.NewRow
                                                rw("codigo") = wn_tamanho
                                                rw("descricao") = "UNICO"
                                                rw("ordem") = 1
                                                VariaveisPublicas.tbTamanhoAux.Rows.Add(rw)
                                            ElseIf TypeOf f Is frmProduto Then
                                                Dim frm = CType(f, frmProduto)
                                                frm.TextEdit1.Text = "MODELO INVENTARIO"
                                                ' The brand is the time-stamped one, so the stock
                                                ' report's brand filter matches this model only.
                                                ' Group, genre and category are the first seeded
                                                ' rows.
                                                escolher(frm.LookUpEdit1, wn_marca)
                                                escolher(frm.LookUpEdit2, primeiro("grupo"))
                                                escolher(frm.LookUpEdit3, primeiro("genero"))
                                                escolher(frm.LookUpEdit6, primeiro("categoria"))
                                                ' Both the colour code and its text are set. The
                                                ' text "PRETO" is what the report shows as cor_aux
                                                ' in the expected "MODELO INVENTARIO:PRETO:7;".
                                                frm.cmbCor.EditValue = primeiro("cor")
                                                frm.txtCor.Text = "PRETO"
                                                frm.SimpleButton3.PerformClick()
                                                frm.SimpleButton4.PerformClick()
                                                frm.SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        ' Captured once the command has returned; the count's callback closes over it to find the
        ' new model.
        Dim wn_modelo As Integer = stProduto.cod_modelo
        ' The one-model count runs in this order: a new count, store 1 picked, the model found by
        ' its code, every line's new quantity set to 7, then saved.
        pela_ribbon("BarButtonItem34", Sub(f)
                                           If TypeOf f Is frmInventarios Then
                                               CType(f, frmInventarios).cmdNovoInventarioModelo.PerformClick()
                                           ElseIf TypeOf f Is frmLojasSelecionar Then
                                               Dim frm = CType(f, frmLojasSelecionar)
                                               ' Focus moves to the grid row whose tbLoja row has
                                               ' codigo 1. Select("codigo=1")(0) throws if store 1
                                               ' is not among the listed stores.
                                               frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                               clicar(f, frm.navSelecionar)
                                           ElseIf TypeOf f Is frmModelos Then
                                               Dim frm = CType(f, frmModelos)
                                               ' The list is filtered to the new model's code, so
                                               ' the first row is that model.
                                               frm.filtrar_codigo_produto(wn_modelo)
                                               frm.GridView1.FocusedRowHandle = 0
                                               frm.cmdSelecionarProduto.PerformClick()
                                           ElseIf TypeOf f Is frmInventarioUmModelo Then
                                               ' tbinventario_um_modelo is a non-public instance
                                               ' field, read by reflection. If the field is
                                               ' renamed, GetField returns Nothing and this line
                                               ' throws.
                                               Dim tb As DataTable = GetType(frmInventarioUmModelo).GetField("tbinventario_um_modelo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                               For Each r As DataRow In tb.Rows
                                                   ' With one size and one colour there is a single
                                                   ' row, so setting every row to 7 gives the total of
                                                   ' 7 in the expected list.
                                                   r("qtde_nova") = 7
                                               Next
                                               CType(f, frmInventarioUmModelo).SimpleButton1.PerformClick()
                                           End If
                                       End Sub)
        ' Collects one "model:colour:total;" entry per report row; if the report returns no rows
        ' the string stays empty.
        Dim wc_lista As String = ""
        pela_ribbon("BarButtonItem180", Sub(f)
                                            If TypeOf f Is frmCR_Estoque Then
                                                Dim frm = CType(f, frmCR_Estoque)
                                                ' The filter is this test's brand, so rows of other
                                                ' brands cannot break the exact comparison below.
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.cmdFiltrar.PerformClick()
                                                For Each r As DataRow In frm.tbestoque_por_marca.Rows
                                                    wc_lista &= r("modelo_descricao").ToString & ":" & r("cor_aux").ToString & ":" & r("total_estoque").ToString & ";"
                                                Next
                                            End If
                                        End Sub)
        ' Joining the collected messages makes any message fail the test and show its text.
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Exactly one row is expected: the new model, its colour text and the 7 set in the count.
        Assert.Equal("MODELO INVENTARIO:PRETO:7;", wc_lista)
    End Sub

    ' The store picker lists the stores and the chosen one filters the stock; the supplier picker shows the supplier's name.
    <Fact>
    Public Sub Estoque_da_loja_escolhida_e_fornecedor_pelo_nome()
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN ESTOQUE', 'FORN ESTOQUE')")
        ' The supplier first in fantasia order, which the report is expected to show in
        ' LookUpEdit2 when it opens.
        Dim wc_fornecedor As String = consulta("select fantasia from fornecedor order by fantasia").Rows(0)("fantasia").ToString
        Dim wc_marca As String = "MARCA LOJA " & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        ' The model is inserted directly, with the time-stamped brand and the first seeded group,
        ' genre and category, without going through the product screen.
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO LOJA', " & wn_marca & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ")")
        ' max(codigo) is taken as the model just inserted. The colour and product below are read
        ' the same way.
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (" & wn_modelo & ", " & primeiro("cor") & ", 'PRETO')")
        consulta("insert into produto (cod_modelocor, cod_tamanho) values (" & consulta("select max(codigo) as c from modelo_cor").Rows(0)("c") & ", " & primeiro("tamanho") & ")")
        Dim wn_produto As Integer = consulta("select max(codigo) as c from produto").Rows(0)("c")
        ' Both stores end up with ativoretaguarda=1: store 1 here, the new one on its insert.
        consulta("update loja set ativoretaguarda=1 where codigo=1")
        ' a store's name has at most 12 characters, as the store screen takes it
        Dim wc_loja As String = "LJ" & Right(wc_marca, 9)
        consulta("insert into loja (fantasia, ativoretaguarda) values ('" & wc_loja & "', 1)")
        Dim wn_loja2 As Integer = consulta("select codigo from loja where fantasia='" & wc_loja & "'").Rows(0)("codigo")
        ' Store 1 gets 4 and the second store 5. The filtered total then tells which stores were
        ' counted: 4 means store 1 alone, 9 would mean both.
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, " & wn_produto & ", " & wn_modelo & ", 4)")
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (" & wn_loja2 & ", " & wn_produto & ", " & wn_modelo & ", 5)")
        Dim wc_lojas As String = ""
        Dim wc_lista As String = ""
        Dim wc_nome As String = ""
        pela_ribbon("BarButtonItem180", Sub(f)
                                            If TypeOf f Is frmCR_Estoque Then
                                                Dim frm = CType(f, frmCR_Estoque)
                                                ' Read before any filter changes, so it is the
                                                ' supplier name the screen opens with.
                                                wc_nome = frm.LookUpEdit2.Text
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                ' The store option is set to 1 and only the list
                                                ' item whose value is 1 is checked.
                                                frm.optLoja.EditValue = 1
                                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In frm.cmbLoja.Properties.Items
                                                    ' Every item's value is appended, checked or not, so
                                                    ' the assertion can see that the new store was
                                                    ' offered.
                                                    wc_lojas &= it.Value.ToString & ";"
                                                    If it.Value = 1 Then it.CheckState = CheckState.Checked
                                                Next
                                                frm.cmdFiltrar.PerformClick()
                                                For Each r As DataRow In frm.tbestoque_por_marca.Rows
                                                    wc_lista &= r("modelo_descricao").ToString & ":" & r("total_estoque").ToString & ";"
                                                Next
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Wrapping both sides in ";" makes the match whole-code: for a store code 12, the list
        ' ";112;" does not contain ";12;".
        Assert.Contains(";" & wn_loja2 & ";", ";" & wc_lojas)
        ' Only store 1's 4 units, under the model's description.
        Assert.Equal("MODELO LOJA:4;", wc_lista)
        ' The name shown matches the first supplier by fantasia.
        Assert.Equal(wc_fornecedor, wc_nome)
    End Sub

    ' The detailed report by size filters by the brand's default supplier.
    <Fact>
    Public Sub Estoque_por_tamanho_do_fornecedor_padrao_da_marca()
        ' One time-stamped name serves as both the supplier's fantasia and the brand's
        ' description.
        Dim wc_nome As String = "FORN TAMANHO " & Format(Now, "HHmmssfff")
        consulta("insert into fornecedor (fantasia, razao) values ('" & wc_nome & "', '" & wc_nome & "')")
        Dim wn_fornecedor As Integer = consulta("select codigo from fornecedor where fantasia='" & wc_nome & "'").Rows(0)("codigo")
        ' The brand's cod_fornecedorpadrao points to the new supplier. The report, filtered by
        ' supplier, reaches the model only through this link.
        consulta("insert into marca (descricao, cod_fornecedorpadrao) values ('" & wc_nome & "', " & wn_fornecedor & ")")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_nome & "'").Rows(0)("codigo")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO TAMANHO', " & wn_marca & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ")")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (" & wn_modelo & ", " & primeiro("cor") & ", 'AZUL')")
        consulta("insert into produto (cod_modelocor, cod_tamanho) values (" & consulta("select max(codigo) as c from modelo_cor").Rows(0)("c") & ", " & primeiro("tamanho") & ")")
        ' Three units of the new product in store 1.
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, " & consulta("select max(codigo) as c from produto").Rows(0)("c") & ", " & wn_modelo & ", 3)")
        Dim wc_lista As String = ""
        pela_ribbon("BarButtonItem183", Sub(f)
                                            If TypeOf f Is frmCR_EstoqueDetalhadoLojaMarcaTamanho Then
                                                Dim frm = CType(f, frmCR_EstoqueDetalhadoLojaMarcaTamanho)
                                                ' Store and filter options are both set to 2 before
                                                ' the supplier is chosen and the report runs.
                                                frm.optLoja.EditValue = 2
                                                frm.optFiltro.EditValue = 2
                                                frm.cmbFornecedor.EditValue = wn_fornecedor
                                                frm.SimpleButton5.PerformClick()
                                                ' Unlike frmCR_Estoque, this form keeps
                                                ' tbestoque_por_marca non-public, so it is read by
                                                ' reflection.
                                                Dim tb As DataTable = GetType(frmCR_EstoqueDetalhadoLojaMarcaTamanho).GetField("tbestoque_por_marca", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                                For Each r As DataRow In tb.Rows
                                                    ' This report names its columns descricao and
                                                    ' qtd_estoque rather than modelo_descricao and
                                                    ' total_estoque.
                                                    wc_lista &= r("descricao").ToString & ":" & r("cor_aux").ToString & ":" & r("qtd_estoque").ToString & ";"
                                                Next
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' One row is expected: the model, colour "AZUL" and its 3 units.
        Assert.Equal("MODELO TAMANHO:AZUL:3;", wc_lista)
    End Sub

    ' A general count (Novo Inventário Geral) of the readings the store's collector sent on line, of a product the store
    ' held none of, is effected with its stock.
    <Fact>
    Public Sub Inventario_geral_das_leituras_on_line_e_efetivado()
        ' Store 1 is set with ativoretaguarda=1 and inventario_inicial=0 before the count.
        consulta("update loja set ativoretaguarda=1, inventario_inicial=0 where codigo=1")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO ONLINE', " & primeiro("marca") & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ")")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values (" & wn_modelo & ", " & primeiro("cor") & ", 'VERDE')")
        ' The barcode "ON" plus the time stamp is unique per run. It is stored on the product and
        ' as the reading's codigolido.
        Dim wc_barras As String = "ON" & Format(Now, "HHmmssfff")
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (" & consulta("select max(codigo) as c from modelo_cor").Rows(0)("c") & ", " & primeiro("tamanho") & ", '" & wc_barras & "')")
        Dim wn_produto As Integer = consulta("select max(codigo) as c from produto").Rows(0)("c")
        ' A single reading of 4 units for store 1 by user 1, dated now. The product has no estoque
        ' row before the count.
        consulta("insert into inventario_online (cod_loja, cod_produto, cod_usuario, codigolido, datahora, qtde) values (1, " & wn_produto & ", 1, '" & wc_barras & "', getdate(), 4)")
        ' The general count runs in this order: a new general count, store 1 picked, the on-line
        ' load saved, count type 2 confirmed, then the count form's load, group, compare and
        ' effect buttons in that order.
        pela_ribbon("BarButtonItem34", Sub(f)
                                           If TypeOf f Is frmInventarios Then
                                               CType(f, frmInventarios).cmdNovoInventarioGeral.PerformClick()
                                           ElseIf TypeOf f Is frmLojasSelecionar Then
                                               Dim frm = CType(f, frmLojasSelecionar)
                                               frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                               clicar(f, frm.navSelecionar)
                                           ElseIf TypeOf f Is frmCarregaOnLine Then
                                               clicar(f, CType(f, frmCarregaOnLine).navSalvar)
                                           ElseIf TypeOf f Is frmTipoInventario Then
                                               CType(f, frmTipoInventario).optTipo.EditValue = 2
                                               CType(f, frmTipoInventario).cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmInventario Then
                                               Dim frm = CType(f, frmInventario)
                                               frm.cmdCarregarOnLine.PerformClick()
                                               frm.cmdAgruparProdutos.PerformClick()
                                               frm.cmdCompararModelos.PerformClick()
                                               frm.cmdEfetivarINventario.PerformClick()
                                           End If
                                       End Sub)
        ' The only message allowed is the success text.
        Assert.Equal("Inventário efetivado com sucesso!", String.Join(";", wl_mensagens))
        ' Rows(0) throws if effecting the count created no stock row; otherwise its quantity must
        ' be the 4 read.
        Assert.Equal(4, CInt(consulta("select qtde from estoque where cod_loja=1 and cod_produto=" & wn_produto).Rows(0)(0)))
    End Sub

End Class
