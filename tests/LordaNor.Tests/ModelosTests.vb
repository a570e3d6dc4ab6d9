' Models: a new model saved through the models list with its grade and colour, listed by the models report, its price seen there, edited again; the shipped category edited.
Imports System.Windows.Forms
Imports LordaNor

Public Class ModelosTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Returns the lowest codigo of the named table, used to pick an existing row for lookups. On
    ''' an empty table, min gives NULL, so the value is DBNull.
    ''' </summary>
    Private Function primeiro(wc_tabela As String) As Object
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' The grade button fills the sizes from the grade, the model is saved active and the report lists it by its brand;
    ' its price screen, opened from the report, is left unchanged; the model opened again and saved unchanged saves with no error.
    <Fact>
    Public Sub Modelo_novo_com_grade_listado_no_relatorio_e_salvo_de_novo()
        ' A time stamp down to milliseconds makes the brand name distinct per run. It is also the
        ' grade's name, so both can be read back by name alone.
        Dim wc_marca As String = "MOD" & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        ' Supplier and unit rows are added only when their table is empty, so a database that
        ' already has some is left as it is.
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN MODELOS', 'FORN MODELOS')")
        If consulta("select count(*) as n from unidade").Rows(0)("n") = 0 Then consulta("insert into unidade (codigo, descricao) values (1, 'PAR')")
        ' The grade holds one size, the lowest tamanho code, with qtde 1, so the grade button
        ' fills exactly one size.
        consulta("insert into grade (descricao, nome) values ('UNICO', '" & wc_marca & "')")
        Dim wn_grade As Integer = consulta("select codigo from grade where nome='" & wc_marca & "'").Rows(0)("codigo")
        consulta("insert into gradetamanho (cod_grade, cod_tamanho, qtde) values (" & wn_grade & ", " & primeiro("tamanho") & ", 1)")
        ' The save is expected to replace -1 with the new model's code, which the price check and
        ' the second edit below read from stProduto.
        stProduto.cod_modelo = -1
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                ' The new-product button opens frmProduto, which
                                                ' this same callback handles in its ElseIf branch.
                                                CType(f, frmModelos).cmdNovoProduto.PerformClick()
                                            ElseIf TypeOf f Is frmProduto Then
                                                Dim frm = CType(f, frmProduto)
                                                frm.TextEdit1.Text = "TENIS " & wc_marca
                                                escolher(frm.LookUpEdit1, wn_marca)
                                                escolher(frm.LookUpEdit2, primeiro("grupo"))
                                                escolher(frm.LookUpEdit3, primeiro("genero"))
                                                escolher(frm.LookUpEdit6, primeiro("categoria"))
                                                ' The grade is chosen before cmdBotaoGrade so that
                                                ' the button fills the sizes from this grade.
                                                frm.LookUpEdit8.EditValue = wn_grade
                                                frm.cmdBotaoGrade.PerformClick()
                                                frm.cmbCor.EditValue = primeiro("cor")
                                                frm.txtCor.Text = "PRETO"
                                                frm.SimpleButton3.PerformClick()
                                                ' SimpleButton1 is clicked after the colour is
                                                ' added; the second edit clicks it alone to save the
                                                ' model unchanged.
                                                frm.SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        ' Collects "model:colour;" for each row the report lists, so one extra or missing colour
        ' row changes the string asserted below.
        Dim wc_lista As String = ""
        pela_ribbon("BarButtonItem172", Sub(f)
                                            If TypeOf f Is frmCR_ModeloCorGeral Then
                                                Dim frm = CType(f, frmCR_ModeloCorGeral)
                                                frm.LookUpEdit1.EditValue = wn_marca
                                                frm.SimpleButton5.PerformClick()
                                                For Each r As DataRow In frm.tbModelo_cor_geral.Rows
                                                    wc_lista &= r("modelo_descricao").ToString & ":" & r("cor_aux").ToString & ";"
                                                Next
                                                ' Row 0 is focused before the price button so the
                                                ' price screen opens for the listed model.
                                                frm.GridView1.FocusedRowHandle = 0
                                                botao(frm, "Preço Venda").PerformClick()
                                            ElseIf TypeOf f Is frmConsultaPreco Then
                                                ' Leaving without changes must keep the new colour's
                                                ' sale price at the 0 checked below.
                                                botao(f, "Sair sem Alterar").PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("TENIS " & wc_marca & ":PRETO;", wc_lista)
        ' The new colour's sale price is expected to be 0, since no price was entered and the
        ' price screen was left unchanged.
        Assert.Equal(0D, CDec(consulta("select precovenda from modelo_cor where cod_modelo=" & stProduto.cod_modelo).Rows(0)("precovenda")))

        Dim wn_modelo As Integer = stProduto.cod_modelo
        ' Reset so that the assert at the end proves the second save set confirma again.
        stProduto.confirma = False
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                Dim frm = CType(f, frmModelos)
                                                ' Filtering by the model's code makes row 0 this
                                                ' model before the edit button is clicked.
                                                frm.filtrar_codigo_produto(wn_modelo)
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdEditarProduto.PerformClick()
                                            ElseIf TypeOf f Is frmProduto Then
                                                CType(f, frmProduto).SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.True(stProduto.confirma)
    End Sub

    ' A barcode searched as a model code (more digits than a model code holds), by the button and by Enter, is
    ' refused as an invalid model code, as a text with letters is, instead of ending the search with an overflow.
    <Fact>
    Public Sub Codigo_de_barras_buscado_como_codigo_do_modelo()
        pela_ribbon("BarButtonItem212", Sub(f)
                                            Dim frm = CType(f, frmModelos)
                                            ' Option 4 is the search by model code.
                                            frm.optCodigo.EditValue = 4
                                            ' Thirteen digits, while an Integer holds at most
                                            ' 2147483647 (ten digits), so the text cannot be taken
                                            ' as a model code.
                                            frm.TextEdit3.Text = "7891234567895"
                                            frm.SimpleButton2.PerformClick()
                                            ' The KeyPress handler is not public, so it is invoked
                                            ' by reflection with a Return character to search by
                                            ' Enter as well as by the button.
                                            frm.GetType().GetMethod("TextEdit3_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {frm.TextEdit3, New KeyPressEventArgs(Convert.ToChar(Keys.Return))})
                                        End Sub)
        ' One message is expected for each path, the button and Enter, joined here with " | ".
        Assert.Equal("Informe o Código do Modelo apenas com números | Informe o Código do Modelo apenas com números", String.Join(" | ", wl_mensagens))
    End Sub

    ' The shipped category opens in its edit screen.
    <Fact>
    Public Sub Categoria_inicial_abre_para_alterar()
        Dim wc_descricao As String = ""
        pela_ribbon("BarButtonItem214", Sub(f)
                                            If TypeOf f Is frmCategorias Then
                                                Dim frm = CType(f, frmCategorias)
                                                ' Maps the GERAL data row's index in tbCategoria to
                                                ' a grid row handle. Select(...)(0) throws if no
                                                ' GERAL row exists.
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbCategoria.Rows.IndexOf(frm.tbCategoria.Select("descricao='GERAL'")(0)))
                                                botao(frm, "Alterar").PerformClick()
                                            ElseIf TypeOf f Is frmCategoriasManutencao Then
                                                ' Set only when the edit screen opens, so an empty
                                                ' value at the assert means it never opened.
                                                wc_descricao = CType(f, frmCategoriasManutencao).txtDescricao.Text
                                            End If
                                        End Sub)
        Assert.Equal("GERAL", wc_descricao)
    End Sub

End Class
