' Screens opened from the main window's ribbon in their register mode, and their main command, through their own code against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' The tests drive the program from ribbon items named in pela_ribbon calls. Each callback branches
''' on the type of the form it is given and either fills it and clicks its buttons, or records what
''' it saw into locals. Those locals are asserted after pela_ribbon returns. consulta, sql, novo,
''' clicar, escolher, botao and wl_mensagens come from TesteRibbon. Names are marked with the time
''' in HHmmssfff so each run can read back its own rows.
''' </summary>
Public Class RibbonCadastrosTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Fornecedor_incluido_pela_ribbon()
        Dim wc_nome As String = "FORN RIBBON " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        ' The list screen first records whether it opened in register mode and then clicks
        ' Incluir. The maintenance screen that follows gets the trade name and is confirmed.
        pela_ribbon("BarButtonItem211", Sub(f)
                                            If TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                ' Register mode here means Incluir and Alterar
                                                ' visible and Selecionar hidden. VB's And evaluates
                                                ' all three before the result is stored.
                                                wl_registro = frm.navIncluir.Visible And frm.navAlterar.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmFornecedorManutencao Then
                                                Dim frm = CType(f, frmFornecedorManutencao)
                                                frm.txtFantasia.Text = wc_nome
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        ' Exactly one supplier has the stamped trade name, so the insert ran once.
        Assert.Equal(1, consulta("select codigo from fornecedor where fantasia='" & wc_nome & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Marca_incluida_pela_ribbon()
        Dim wc_nome As String = "MARCA " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        pela_ribbon("BarButtonItem213", Sub(f)
                                            If TypeOf f Is frmMarcas Then
                                                Dim frm = CType(f, frmMarcas)
                                                ' For brands only Incluir and Selecionar are
                                                ' checked.
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmMarcasManutencao Then
                                                CType(f, frmMarcasManutencao).txtDescricao.Text = wc_nome
                                                CType(f, frmMarcasManutencao).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal(1, consulta("select codigo from marca where descricao='" & wc_nome & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Categoria_incluida_pela_ribbon()
        Dim wc_nome As String = "CATEGORIA " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        pela_ribbon("BarButtonItem214", Sub(f)
                                            If TypeOf f Is frmCategorias Then
                                                Dim frm = CType(f, frmCategorias)
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmCategoriasManutencao Then
                                                Dim frm = CType(f, frmCategoriasManutencao)
                                                frm.txtDescricao.Text = wc_nome
                                                ' The rate and NCM are typed like the name. Only the
                                                ' NCM is read back below.
                                                frm.CalcEdit1.Value = 13.45
                                                frm.txtNCM.Text = "64039990"
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        ' ncmpadrao is compared as text, so the eight-digit code must come back exactly as typed.
        Assert.Equal("64039990", consulta("select ncmpadrao from categoria where descricao='" & wc_nome & "'").Rows(0)("ncmpadrao").ToString)
    End Sub

    <Fact>
    Public Sub Usuario_incluido_pela_lista_de_usuarios()
        Dim wc_nome As String = "USU" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem20", Sub(f)
                                           If TypeOf f Is frmUsuarios Then
                                               botao(f, "Incluir").PerformClick()
                                           ElseIf TypeOf f Is frmUsuariosNovo Then
                                               Dim frm = CType(f, frmUsuariosNovo)
                                               frm.txtNome.Text = wc_nome
                                               ' The lookup value 20 must be stored as the new
                                               ' user's cod_tipo.
                                               frm.LookUpEdit1.EditValue = 20
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal(20, CInt(consulta("select cod_tipo from usuario where descricao='" & wc_nome & "'").Rows(0)("cod_tipo")))
    End Sub

    ' Adds a lookup row to an empty table, with code 1 where the code is not an identity.
    Private Sub linha_basica(wc_tabela As String, wc_campos As String, wc_valores As String)
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") <> 0 Then Exit Sub
        ' Reads is_identity as text and prepends code 1 unless it is exactly "YES".
        If consulta("select is_identity from information_schema.columns where table_name='" & wc_tabela & "' and column_name='codigo'").Rows(0)("is_identity").ToString <> "YES" Then
            wc_campos = "codigo, " & wc_campos
            wc_valores = "1, " & wc_valores
        End If
        consulta("insert into " & wc_tabela & " (" & wc_campos & ") values (" & wc_valores & ")")
    End Sub

    ' Lookup rows a new database may lack.
    Private Sub tabelas_basicas()
        ' Twelve lookup tables each get a 'BASICO' row, but only when they are empty.
        For Each wc In {"marca", "categoria", "genero", "grupo", "colecao", "subcategoria", "cor", "formapagto", "pedcompra_status", "pedcompra_statusrecebe", "comprador", "tamanho"}
            linha_basica(wc, "descricao", "'BASICO'")
        Next
        ' The basic supplier is flagged usarpedcompra 1, so it can take purchase orders.
        linha_basica("fornecedor", "fantasia, razao, usarpedcompra", "'FORN BASICO', 'FORN BASICO', 1")
        linha_basica("grade", "descricao, nome", "'GRADE BASICA', 'A'")
        ' Runs after grade and tamanho have rows, and links the lowest grade to the lowest size
        ' with quantity 1 when gradetamanho is empty.
        If consulta("select count(*) as n from gradetamanho").Rows(0)("n") = 0 Then consulta("insert into gradetamanho (cod_grade, cod_tamanho, qtde) values (" & consulta("select min(codigo) as c from grade").Rows(0)("c") & ", " & consulta("select min(codigo) as c from tamanho").Rows(0)("c") & ", 1)")
        ' Store 1 is made active for both flags whether or not it already was.
        consulta("update loja set ativo=1, ativoretaguarda=1 where codigo=1")
    End Sub

    <Fact>
    Public Sub Modelo_escolhido_abre_EAN_e_codigo_proprio_na_lista_de_modelos()
        tabelas_basicas()
        ' The lowest codes are joined in the same order as the insert's columns cod_marca,
        ' cod_genero, cod_categoria, cod_grupo, cod_colecao and cod_subcategoria, so the order of
        ' this list must match the column list.
        Dim wc_codigos As String = String.Join(", ", {"marca", "genero", "categoria", "grupo", "colecao", "subcategoria"}.Select(Function(t) consulta("select min(codigo) as c from " & t).Rows(0)("c").ToString))
        consulta("insert into modelo (ativo, ativomp, descricao, cod_marca, cod_genero, cod_categoria, cod_grupo, cod_colecao, cod_subcategoria, dtcadastro) values (1, 0, 'MODELO EAN', " & wc_codigos & ", '2026-12-01')")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        Dim wl_registro As Boolean = False
        Dim wc_abertas As String = ""
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                Dim frm = CType(f, frmModelos)
                                                ' Register mode for the models list is New visible
                                                ' (Always) and Select hidden (Never).
                                                wl_registro = frm.cmdNovoProduto.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And frm.cmdSelecionarProduto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                                                ' The list is filtered to the new model and its
                                                ' first row focused, so both commands act on that
                                                ' model. EAN is clicked before Código Próprio.
                                                frm.filtrar_codigo_produto(wn_modelo)
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdAtribuirEAN.PerformClick()
                                                frm.cmdAtribuirCodigoProprio.PerformClick()
                                            ElseIf TypeOf f Is frmAtribuirEAN Or TypeOf f Is frmAtribuirCodProprio Then
                                                ' Records each dialog's name with the model code in
                                                ' stModelo at the moment the form is given. The
                                                ' expected string proves the list set stModelo
                                                ' before opening each dialog, EAN first.
                                                wc_abertas &= f.Name & ":" & stModelo.cod_modelo & ";"
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal("frmAtribuirEAN:" & wn_modelo & ";frmAtribuirCodProprio:" & wn_modelo & ";", wc_abertas)
    End Sub

    <Fact>
    Public Sub Novo_modelo_com_duas_cores_salvo_pela_lista_de_modelos()
        tabelas_basicas()
        linha_basica("unidade", "descricao", "'PAR'")
        ' At least two colours must exist for the model to get two.
        If consulta("select count(*) as n from cor").Rows(0)("n") < 2 Then consulta("insert into cor (descricao) values ('BRANCO')")
        ' The two lowest colour codes, taken as the model's colours.
        Dim wn_cores = consulta("select codigo from cor order by codigo").Rows.Cast(Of DataRow).Take(2).Select(Function(r) r("codigo")).ToList()
        Dim wn_tamanho As Integer = consulta("select min(codigo) as c from tamanho").Rows(0)("c")
        Dim wc_nome As String = "MODELO RIBBON " & Format(Now, "HHmmssfff")
        ' Set to -1 beforehand, so the asserts read a code written by this save and not one left
        ' by an earlier test.
        stProduto.cod_modelo = -1
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).cmdNovoProduto.PerformClick()
                                            ElseIf TypeOf f Is frmTamanhoEscolher Then
                                                ' The size chooser is answered by adding a row with
                                                ' the real lowest size code, label "38" and order 1
                                                ' to the shared tbTamanhoAux table.
                                                Dim rw As DataRow = VariaveisPublicas.tbTamanhoAux.NewRow
                                                rw("codigo") = wn_tamanho
                                                rw("descricao") = "38"
                                                rw("ordem") = 1
                                                VariaveisPublicas.tbTamanhoAux.Rows.Add(rw)
                                            ElseIf TypeOf f Is frmProduto Then
                                                Dim frm = CType(f, frmProduto)
                                                frm.TextEdit1.Text = wc_nome
                                                escolher(frm.LookUpEdit1, consulta("select min(codigo) as c from marca").Rows(0)("c"))
                                                escolher(frm.LookUpEdit2, consulta("select min(codigo) as c from grupo").Rows(0)("c"))
                                                escolher(frm.LookUpEdit3, consulta("select min(codigo) as c from genero").Rows(0)("c"))
                                                escolher(frm.LookUpEdit6, consulta("select min(codigo) as c from categoria").Rows(0)("c"))
                                                For Each wn_cor In wn_cores
                                                    ' A colour goes into whichever colour panel is
                                                    ' visible, with the fabric text "FAB " plus its
                                                    ' code, and SimpleButton3 adds it. This is repeated
                                                    ' for both colours.
                                                    If frm.fraCor2.Visible Then
                                                        frm.cmbCor2.EditValue = wn_cor
                                                        frm.txtCor2.Text = "FAB " & wn_cor
                                                    Else
                                                        frm.cmbCor.EditValue = wn_cor
                                                        frm.txtCor.Text = "FAB " & wn_cor
                                                    End If
                                                    frm.SimpleButton3.PerformClick()
                                                Next
                                                ' After the colours, SimpleButton4 and then
                                                ' SimpleButton1 are clicked, in that order.
                                                frm.SimpleButton4.PerformClick()
                                                frm.SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        ' The program's messages are joined so that any message shown fails the test and is listed
        ' in the output.
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(wc_nome, consulta("select descricao from modelo where codigo=" & stProduto.cod_modelo).Rows(0)("descricao").ToString)
        ' Two colours in one size make two products.
        Assert.Equal(2, consulta("select codigo from modelo_cor where cod_modelo=" & stProduto.cod_modelo).Rows.Count)
        ' Two colours in one size make two products, joined through modelo_cor back to the model.
        Assert.Equal(2, consulta("select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & stProduto.cod_modelo).Rows.Count)
    End Sub

    ' The order is saved with two items, then printed from the orders list.
    <Fact>
    Public Sub Pedido_de_compra_com_dois_itens_salvo_e_impresso()
        tabelas_basicas()
        ' Other tests add suppliers that don't take purchase orders.
        If consulta("select count(*) as n from fornecedor where usarpedcompra=1").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao, usarpedcompra) values ('FORN PEDIDO', 'FORN PEDIDO', 1)")
        ' The lowest supplier that takes purchase orders, which the supplier picker is steered to
        ' below.
        Dim wn_forn As Integer = consulta("select min(codigo) as c from fornecedor where usarpedcompra=1").Rows(0)("c")
        Dim wc_codigos As String = String.Join(", ", {"marca", "genero", "categoria", "grupo", "colecao", "subcategoria"}.Select(Function(t) consulta("select min(codigo) as c from " & t).Rows(0)("c").ToString))
        consulta("insert into modelo (ativo, ativomp, descricao, cod_marca, cod_genero, cod_categoria, cod_grupo, cod_colecao, cod_subcategoria, dtcadastro) values (1, 0, 'MODELO PEDIDO', " & wc_codigos & ", '2026-12-01')")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        Dim wn_cor As Integer = consulta("select min(codigo) as c from cor").Rows(0)("c")
        Dim wn_tam As Integer = consulta("select min(codigo) as c from tamanho").Rows(0)("c")
        Dim wn_produtos As New List(Of Integer)
        ' Two colour rows with the same cor code but different cor_aux, each with cost 40, sale
        ' 100 and one product in the lowest size.
        For Each wc_cor In {"PRETO", "BRANCO"}
            consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", " & wn_cor & ", '" & wc_cor & "', 40, 100)")
            Dim wn_mc As Integer = consulta("select max(codigo) as c from modelo_cor").Rows(0)("c")
            consulta("insert into produto (cod_modelocor, cod_tamanho) values (" & wn_mc & ", " & wn_tam & ")")
            wn_produtos.Add(consulta("select max(codigo) as c from produto").Rows(0)("c"))
        Next
        ' The order code "PC" plus the stamp, used to find the saved order.
        Dim wc_pedido As String = "PC" & Format(Now, "HHmmssfff")
        Dim wc_impresso As String = ""
        pela_ribbon("BarButtonItem210", Sub(f)
                                            If TypeOf f Is frmPedidos Then
                                                Dim frm = CType(f, frmPedidos)
                                                ' After the new order is saved, row 0 is focused and
                                                ' printed. The printed code is compared with the
                                                ' saved order below.
                                                frm.cmdNovoPedido.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdImprimirPedido.PerformClick()
                                            ElseIf TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                ' Finds the supplier's data row by code and focuses
                                                ' it through GetRowHandle, which maps the data row
                                                ' index to the grid's row handle, before Selecionar.
                                                For k = 0 To frm.tbFornecedor.Rows.Count - 1
                                                    If frm.tbFornecedor.Rows(k)("codigo") = wn_forn Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(k)
                                                Next
                                                botao(f, "Selecionar").PerformClick()
                                            ElseIf TypeOf f Is frmPedidoCompra Then
                                                Dim frm = CType(f, frmPedidoCompra)
                                                frm.TextEdit1.Text = wc_pedido
                                                ' Setting Text in code does not validate the
                                                ' control, so WriteValue pushes the value into the
                                                ' bound row at once. The same is done for the buyer
                                                ' and the delivery date.
                                                frm.TextEdit1.DataBindings(0).WriteValue()
                                                frm.LookUpEdit2.EditValue = consulta("select min(codigo) as c from comprador").Rows(0)("c")
                                                frm.LookUpEdit2.DataBindings(0).WriteValue()
                                                frm.DateEdit2.EditValue = Today.AddDays(10)
                                                frm.DateEdit2.DataBindings(0).WriteValue()
                                                ' The opportunity type is set only when its frame is
                                                ' shown.
                                                If frm.fraTipo.Visible Then frm.cmbOportunidade.EditValue = 1
                                                For Each wn_p In wn_produtos
                                                    ' Items go straight into the dataset's
                                                    ' Pedcompra_item table: store 1, 6 units each,
                                                    ' nothing received, cost 40 and sale 100.
                                                    Dim rw As DataRow = frm.dsPedCompra.Tables("Pedcompra_item").NewRow
                                                    rw("cod_loja") = 1 : rw("cod_produto") = wn_p : rw("cod_modelo") = wn_modelo : rw("cod_cor") = wn_cor : rw("cod_tamanho") = wn_tam
                                                    rw("qtde") = 6 : rw("saldo") = 6 : rw("recebido") = 0 : rw("precocusto") = 40 : rw("precovenda") = 100
                                                    frm.dsPedCompra.Tables("Pedcompra_item").Rows.Add(rw)
                                                Next
                                                clicar(f, frm.navSalvar)
                                            ElseIf TypeOf f Is frmImprimirPedido Then
                                                CType(f, frmImprimirPedido).SimpleButton1.PerformClick()
                                                ' The order's report opens in its preview window.
                                                For Each fp As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                    ' GetType Is matches only a plain Form, not a
                                                    ' derived screen. The window's title and the current
                                                    ' order code are recorded, then the window is
                                                    ' closed.
                                                    If fp.GetType() Is GetType(Form) Then
                                                        wc_impresso &= fp.Text & ":" & stPedido.codigo
                                                        fp.Close()
                                                    End If
                                                Next
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim tb As DataTable = consulta("select pedcompra_item.qtde from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where pedcompra.codigopedido='" & wc_pedido & "'")
        Assert.Equal(2, tb.Rows.Count)
        ' The recorded title must be the report name followed by the code of the order just saved.
        Assert.Equal("rptPedidoCompra:" & consulta("select codigo from pedcompra where codigopedido='" & wc_pedido & "'").Rows(0)("codigo"), wc_impresso)
    End Sub

    ' The orders list filtered by a supplier, after a second supplier pick was cancelled, lists the first supplier's order.
    <Fact>
    Public Sub Pedidos_do_fornecedor_escolhido_apos_escolha_cancelada()
        ' The orders screen lists the active stores.
        consulta("update loja set ativo=1, ativoretaguarda=1 where codigo=1")
        ' novo runs the insert and returns the new row's code. Both suppliers take purchase
        ' orders.
        Dim wn_forn As Integer = novo("insert into fornecedor (fantasia, razao, usarpedcompra) values ('FORN FILTRO', 'FORN FILTRO', 1)", "fornecedor")
        Dim wc_pedido As String = "PF" & Format(Now, "HHmmssfff")
        Dim wn_outro As Integer = novo("insert into fornecedor (fantasia, razao, usarpedcompra) values ('FORN OUTRO', 'FORN OUTRO', 1)", "fornecedor")
        For Each wn_f In {wn_forn, wn_outro}
            ' The trailing values fill @p0, @p1 and @p2. @p2 is used for both dates. The other
            ' supplier's order gets the same code plus "X", so a LIKE match on the first code
            ' would also find it.
            novo("insert into pedcompra (codigopedido, cod_fornecedor, cod_status, dtemissao, dtentrega, qtde, saldo, recebido, usuario) values (@p0, @p1, 1, @p2, @p2, 6, 6, 0, 1)", "pedcompra", If(wn_f = wn_forn, wc_pedido, wc_pedido & "X"), wn_f, Today)
        Next
        Dim wn_escolhas As Integer = 0
        Dim wc_lista As String = ""
        pela_ribbon("BarButtonItem210", Sub(f)
                                            If TypeOf f Is frmPedidos Then
                                                Dim frm = CType(f, frmPedidos)
                                                ' Supplier filtering and the date option are set
                                                ' before the supplier is picked.
                                                frm.radioFornecedor.EditValue = 1
                                                frm.radioComSemData.EditValue = 2
                                                ' The private handler is invoked twice. The first
                                                ' pick chooses wn_forn, the second opens the picker
                                                ' and leaves it without choosing.
                                                Dim escolher_fornecedor = GetType(frmPedidos).GetMethod("fraFornecedor_CustomButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                escolher_fornecedor.Invoke(frm, {Nothing, Nothing})
                                                escolher_fornecedor.Invoke(frm, {Nothing, Nothing})
                                                frm.SimpleButton5.PerformClick()
                                                ' Gathers the order codes the search listed. The
                                                ' expected text holds only the first supplier's
                                                ' order.
                                                For Each r As DataRow In frm.tbPedcompra_consulta.Rows
                                                    wc_lista &= r("codigopedido") & ";"
                                                Next
                                            ElseIf TypeOf f Is frmFornecedor Then
                                                ' The first pick chooses the supplier, the second is left without choosing.
                                                wn_escolhas += 1
                                                If wn_escolhas = 1 Then
                                                    Dim frm = CType(f, frmFornecedor)
                                                    For k = 0 To frm.tbFornecedor.Rows.Count - 1
                                                        If frm.tbFornecedor.Rows(k)("codigo") = wn_forn Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(k)
                                                    Next
                                                    botao(f, "Selecionar").PerformClick()
                                                End If
                                            End If
                                        End Sub)
        Assert.Equal(2, wn_escolhas)
        Assert.Equal(wc_pedido & ";", wc_lista)
    End Sub

    <Fact>
    Public Sub Nova_NFe_feita_pelo_painel()
        ' Statuses 2 and 3 are inserted only when nfe_status is empty.
        If consulta("select codigo from nfe_status").Rows.Count = 0 Then
            consulta("insert into nfe_status (codigo, descricao) values (2, 'PRONTA')")
            consulta("insert into nfe_status (codigo, descricao) values (3, 'EMITIDA')")
        End If
        ' CFOP 5949, 'OUTRAS SAIDAS', with zero rates and its tax situation codes, is inserted
        ' when missing.
        If consulta("select codigo from nfe_cfop where codigo=5949").Rows.Count = 0 Then consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
            "values (5949, 'OUTRAS SAIDAS', 'OUTRAS SAIDAS', 0, 0, '41', '', 0, '53', 0, '07', 0, '07', 1, 0, '', '', '', '')")
        ' SP goes into both state tables under the same code.
        If consulta("select codigo from a_estado where sigla='SP'").Rows.Count = 0 Then consulta("insert into a_estado (codigo, sigla, descricao) values (9035, 'SP', 'SP')")
        If consulta("select codigo from nfe_estados where sigla='SP'").Rows.Count = 0 Then consulta("insert into nfe_estados (codigo, sigla, icms) values (9035, 'SP', 18)")
        If consulta("select codigo from nfe_frete where codigo=9").Rows.Count = 0 Then consulta("insert into nfe_frete (codigo, descricao) values (9, 'SEM FRETE')")
        ' Only rows where descricaoitemnfe is null get 1.
        consulta("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        ' Loja 1 as the issuer screen saves it: NF-e name, series and tax regime.
        consulta("update loja set ativo=1, ativoretaguarda=1, razaonfe='LOJA 1', serie=1, ultimanota=coalesce(ultimanota,0), cod_regime=3, ie='ISENTO', cnpj='11.222.333/0001-81' where codigo=1")
        Dim wc_cliente As String = "CLIENTE PAINEL " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem222", Sub(f)
                                            If TypeOf f Is frmNFE_Painel Then
                                                CType(f, frmNFE_Painel).cmdNovaNota.PerformClick()
                                            ElseIf TypeOf f Is frmNFE_emissorlista Or TypeOf f Is frmNFE_cfop Then
                                                ' The issuer and CFOP lists answered as if a row were chosen.
                                                stNFE.codemissor = 1
                                                stNFE.codcfop = 5949
                                                stNFE.confirma = True
                                            ElseIf TypeOf f Is frmNFE_Nota Then
                                                Dim frm = CType(f, frmNFE_Nota)
                                                frm.optPessoa.EditValue = 1
                                                frm.txtRazao.Text = wc_cliente
                                                frm.txtCPF.Text = "529.982.247-25"
                                                frm.txtCEP.Text = "01001-000"
                                                frm.txtLogradouro.Text = "PRACA DA SE"
                                                frm.txtNumero.Text = "1"
                                                frm.txtBairro.Text = "SE"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.SpinEdit1.EditValue = 3550308
                                                frm.cmbEstado.EditValue = "SP"
                                                ' One item of 2 units at 100 with no discount, so
                                                ' the note total asserted below is 200.
                                                Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
                                                rw("codigoproduto") = "111"
                                                rw("descricaoproduto") = "PRODUTO 111"
                                                rw("ncm") = "61091000"
                                                rw("unidadeproduto") = "UN"
                                                rw("qtd") = 2
                                                rw("precobruto") = 100D
                                                rw("desconto") = 0D
                                                frm.DsNFE.nfe_itens.Rows.Add(rw)
                                                frm.BarButtonItem1.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' The note header is found by the stamped client name.
        Dim cab As DataTable = consulta("select tot_nota, cod_emissor from nfe_cabec where d_razaonfe='" & wc_cliente & "'")
        Assert.Equal(1, cab.Rows.Count)
        Assert.Equal(200D, CDec(cab.Rows(0)("tot_nota")))
    End Sub

    <Fact>
    Public Sub Conta_com_duas_parcelas_lancada_pela_central()
        ' Substring(0, 1) takes the code from the text, for example "1" from "1, 'ABERTO'", which
        ' works because every code here has one digit.
        For Each st In {"1, 'ABERTO'", "2, 'PAGO'", "3, 'CANCELADO'"}
            If consulta("select codigo from cp_statustitulo where codigo=" & st.Substring(0, 1)).Rows.Count = 0 Then consulta("insert into cp_statustitulo (codigo, descricao) values (" & st & ")")
        Next
        linha_basica("cp_grupo", "descricao, ativo", "'GRUPO NOTAS', 1")
        linha_basica("cp_ccusto", "descricao, ativo", "'GERAL', 1")
        linha_basica("cp_localtitulo", "descricao", "'CARTEIRA'")
        linha_basica("cp_contacorrente", "descricao, ativo", "'CAIXA', 1")
        linha_basica("cp_formapagto", "descricao", "'BOLETO'")
        ' A new bill is offered only active subgroups of active groups whose idDRE is 0 (other tests add others, some with no incidence, which the subgroup screen always saves).
        Dim wc_subgrupo As String = "select min(cp_subgrupo.codigo) as c from cp_subgrupo inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo where cp_grupo.ativo=1 and cp_subgrupo.ativo=1 and cp_subgrupo.iddre=0 and cp_subgrupo.incidencia is not null"
        ' When no subgroup matches, one is added under the lowest active group with incidencia and
        ' iddre 0, so the same query then finds it.
        If IsDBNull(consulta(wc_subgrupo).Rows(0)("c")) Then consulta("insert into cp_subgrupo (descricao, cod_grupo, ativo, incidencia, iddre) values ('MERCADORIAS', " & consulta("select min(codigo) as c from cp_grupo where ativo=1").Rows(0)("c") & ", 1, 0, 0)")
        tabelas_basicas()
        ' A supplier of its own: another test's supplier may have open purchase orders, which the save then asks about.
        consulta("insert into fornecedor (fantasia, razao) values ('FORN NOTAS', 'FORN NOTAS')")
        ' The highest supplier code is the one just inserted.
        stPagarNota.codigofornecedor = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
        Dim wc_nota As String = "R" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                CType(f, frmNotas).cmdNovo1.PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    ' Number, cost centre, subgroup and 300 in both
                                                    ' value fields are set before the installments.
                                                    ' Parcelas is clicked before Salvar, so the bill is
                                                    ' saved with its installments.
                                                    .TextEdit1.Text = wc_nota
                                                    .LookUpEdit1.EditValue = consulta("select min(codigo) as c from cp_ccusto").Rows(0)("c")
                                                    .SearchLookUpEdit1.EditValue = consulta(wc_subgrupo).Rows(0)("c")
                                                    .CalcEdit1.Value = 300
                                                    .CalcEdit3.Value = 300
                                                    clicar(f, .navIncluirParcelas)
                                                    clicar(f, .navSalvar)
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancarParcelamento Then
                                                With CType(f, frmNotasLancarParcelamento)
                                                    ' Two installments at the lowest title location.
                                                    .SpinEdit1.Value = 2
                                                    .LookUpEdit1.EditValue = consulta("select min(codigo) as c from cp_localtitulo").Rows(0)("c")
                                                    .cmdConfirma.PerformClick()
                                                End With
                                            End If
                                        End Sub)
        ' Installments are ordered by due date. The sum is checked rather than each value, so the
        ' test does not depend on how 300 is split.
        Dim tb As DataTable = consulta("select cp_titulo.vloriginal from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cp_nota.nota='" & wc_nota & "' order by cp_titulo.dtvencimento")
        ' On failure the program's messages are shown as the reason.
        Assert.True(tb.Rows.Count = 2, String.Join(";", wl_mensagens))
        Assert.Equal(300D, tb.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("vloriginal"))))
    End Sub

    ' The stock-by-store report groups by brand and group, gender or category, as each of its three ribbon items sets.
    <Fact>
    Public Sub Estoque_agrupado_por_loja_pelos_tres_agrupamentos()
        tabelas_basicas()
        Dim wc_titulos As String = ""
        For Each wc_item In {"BarButtonItem182", "BarButtonItem225", "BarButtonItem226"}
            ' Each item's form only gives its title. The three titles must come in the order of
            ' the items.
            pela_ribbon(wc_item, Sub(f) wc_titulos &= f.Text & ";")
        Next
        Assert.Equal("Estoque Agrupado por Loja - Marca/Grupo;Estoque Agrupado por Loja - Marca/Gênero;Estoque Agrupado por Loja - Marca/Categoria;", wc_titulos)
    End Sub

    ' Each coupon item sets the coupon type its screens read: the usage report counts only the coupons of that type.
    <Fact>
    Public Sub Utilizacao_de_cupom_conta_os_cupons_do_tipo_do_item()
        consulta("update loja set ativo=1, ativoretaguarda=1 where codigo=1")
        Dim wd_dia As Date = New Date(2026, 12, 10)
        ' The day's coupons are deleted first, so the counts below include only the three inserted
        ' here.
        consulta("delete from cb_cabec where dtefetiva='2026-12-10'")
        ' Two coupons of type 2 and one of type 3, all used on the same day in store 1 with status
        ' 2.
        consulta("insert into cb_cabec (cod_cliente, cod_lojacb, cod_status, dtefetiva, dtemissao, dtvalidade, vlemissao, vlvenda, cod_tipo) values (1, 1, 2, '2026-12-10', '2026-12-01', '2026-12-31', 10, 200, 2)")
        consulta("insert into cb_cabec (cod_cliente, cod_lojacb, cod_status, dtefetiva, dtemissao, dtvalidade, vlemissao, vlvenda, cod_tipo) values (1, 1, 2, '2026-12-10', '2026-12-01', '2026-12-31', 15, 300, 2)")
        consulta("insert into cb_cabec (cod_cliente, cod_lojacb, cod_status, dtefetiva, dtemissao, dtvalidade, vlemissao, vlvenda, cod_tipo) values (1, 1, 2, '2026-12-10', '2026-12-01', '2026-12-31', 50, 400, 3)")
        Dim wc_qtde As String = ""
        For Each wc_item In {"BarButtonItem65", "BarButtonItem232"}
            pela_ribbon(wc_item, Sub(f)
                                     Dim frm = CType(f, frmCDESC_Gerencial)
                                     ' The range is that single day, and the search fills the
                                     ' binding source's table.
                                     frm.dtInicio.DateTime = wd_dia
                                     frm.dtFinal.DateTime = wd_dia
                                     frm.SimpleButton5.PerformClick()
                                     Dim tb = CType(frm.CbgerencialBindingSource.DataSource, DataTable)
                                     ' The first row's count: 2 from the first item and 1 from the
                                     ' second, which the expected "2;1;" fixes in item order.
                                     wc_qtde &= tb.Rows(0)("qtde") & ";"
                                 End Sub)
        Next
        Assert.Equal("2;1;", wc_qtde)
    End Sub

    <Fact>
    Public Sub A_receber_detalhado_abre_como_a_receber()
        ' cred_parametros gets controlecheque 0 only when it is empty.
        linha_basica("cred_parametros", "controlecheque", "0")
        Dim wc_titulo As String = ""
        pela_ribbon("BarButtonItem102", Sub(f) wc_titulo = f.Text)
        Assert.Equal("A Receber Detalhado", wc_titulo)
    End Sub

    <Fact>
    Public Sub Contato_com_o_cliente_segue_o_tipo_do_item()
        consulta("update loja set ativo=1, ativoretaguarda=1 where codigo=1")
        Dim wc_titulos As String = ""
        For Each wc_item In {"BarButtonItem238", "BarButtonItem239"}
            pela_ribbon(wc_item, Sub(f) wc_titulos &= f.Text & ";")
        Next
        Assert.Equal("Contato com o Cliente Cashback;Contato com o Cliente Cupom de Desconto;", wc_titulos)
    End Sub

    ' Modelos › Pontos on a colour saved without points: Atualizar with nothing changed closes the screen, as it does for a colour with points.
    <Fact>
    Public Sub Pontos_nulos_sem_alteracao_fecham_a_tela()
        tabelas_basicas()
        ' Every parametros row gets controle_pontos 1.
        consulta("update parametros set controle_pontos=1")
        ' The lowest brand and gender fill @p0 and @p1. The colour below is saved with pontos
        ' explicitly null.
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_genero, ativo) values ('MODELO SEM PONTOS', @p0, @p1, 1)", "modelo",
                                        sql("select min(codigo) from marca"), sql("select min(codigo) from genero"))
        sql("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, pontos) values (@p0, @p1, 'PRETO', null)", wn_modelo, sql("select min(codigo) from cor"))
        Dim wl_fechada As Boolean = False
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                ' The list is filtered to the new model before
                                                ' Pontos is clicked, so the dialog opens for its
                                                ' colour.
                                                CType(f, frmModelos).cmdPontos.PerformClick()
                                            ElseIf TypeOf f Is frmAlterarPontosModelo Then
                                                clicar(f, CType(f, frmAlterarPontosModelo).navAtualizar)
                                                ' Read right after Atualizar, so the screen counts
                                                ' as closed when it is already disposed or hidden.
                                                wl_fechada = f.IsDisposed OrElse Not f.Visible
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.True(wl_fechada)
    End Sub

End Class
