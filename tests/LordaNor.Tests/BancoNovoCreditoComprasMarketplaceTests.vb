' A new database: the start rows, defaults and columns that the credit, promotion, purchasing and
' marketplace screens read, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Every test drives real screens through a callback that checks which form it was handed and
''' presses that form's buttons. Rows made directly in SQL carry fixed codes (9501, 9502) or fixed
''' names ('CLIENTE RENDA', 'COMBO QUINTA', 'PEDIDO QUINTA'). The grids are later searched by those
''' exact values, so the inserts and the Select filters must stay in step.
''' </summary>
Public Class BancoNovoCreditoComprasMarketplaceTests
    Inherits TesteRibbon

    ' Start rows: a customer's income entered in the credit form sets its income-based limit; the customer negativated
    ' from Cadastro de Clientes shows type and status by name in its Ocorrências and under Fechada in Administração de
    ' Ocorrências; a new combo is listed with its type and status.
    <Fact>
    Public Sub Renda_negativacao_e_combo_com_nomes()
        ' Store 1 is marked with deposito=1 and the credit parameters get tipocalculo=2 before the
        ' credit screens open. The assertions below depend on these settings being in place first.
        consulta("update loja set deposito=1 where codigo=1")
        consulta("update cred_parametros set tipocalculo=2")
        ' One income band covering 0 to 99999 holds the income of 3000. Both percentual1c and
        ' percentual2s are 30 here, and either gives the asserted limit: 3000 × 30 % = 900.
        consulta("insert into cred_faixasrenda (inicio, final, percentual1c, percentual1s, percentual2c, percentual2s) values (0, 99999, 30, 20, 40, 30)")
        Dim wc_cpf As String = "384.172.605-44"
        ' -1 is a sentinel. It survives only if the analysis form never appears, and the failure
        ' message then prints it along with the collected messages.
        Dim wn_limite As Single = -1
        Dim wc_nomes As String = ""
        ' Within the clients form, the order of clicks matters. The lookup by CPF returns a code
        ' only after the include flow has saved the customer, and negativation and occurrences
        ' then act on that loaded customer.
        pela_ribbon("BarButtonItem45", Sub(f)
                                           Select Case True
                                               Case TypeOf f Is frmClientesCrediario
                                                   Dim frm = CType(f, frmClientesCrediario)
                                                   frm.cmdIncluir.PerformClick()
                                                   frm.busca_clienteCODIGO(sql("select codigo from clientes where cpf=@p0", wc_cpf))
                                                   frm.cmdAutorizacoes.PerformClick()
                                                   frm.cmdNegativar.PerformClick()
                                                   frm.cmdOcorrencias.PerformClick()
                                               Case TypeOf f Is frmCPFClienteCrediario
                                                   CType(f, frmCPFClienteCrediario).txtCPF.Text = wc_cpf
                                                   CType(f, frmCPFClienteCrediario).SimpleButton1.PerformClick()
                                               Case TypeOf f Is frmFichaClienteCrediario
                                                   Dim frm = CType(f, frmFichaClienteCrediario)
                                                   ' The name is written straight into the form's
                                                   ' dataset before saving. The Administração de
                                                   ' Ocorrências step later finds the row by this exact
                                                   ' name.
                                                   frm.dsTabelas.Tables("clientes").Rows(0)("nome") = "CLIENTE RENDA"
                                                   frm.XtraTabControl2.SelectedTabPage = frm.XtraTabPage1
                                                   frm.SimpleButton13.PerformClick()
                                                   clicar(frm, frm.navSalvar)
                                               Case TypeOf f Is frmCrediarioRenda
                                                   CType(f, frmCrediarioRenda).CalcEdit1.Value = 3000
                                                   CType(f, frmCrediarioRenda).cmdConfirma.PerformClick()
                                               Case TypeOf f Is frmCredAnaliseCredito
                                                   CType(f, frmCredAnaliseCredito).cmdAnalise.PerformClick()
                                                   ' The limit is read from stCrediario right after the
                                                   ' analysis button runs, while the analysis form is
                                                   ' still the one being handled.
                                                   wn_limite = stCrediario.limitec
                                               Case TypeOf f Is frmChamadoIncluir
                                                   CType(f, frmChamadoIncluir).txtObs.Text = "NEGATIVADO"
                                                   CType(f, frmChamadoIncluir).cmdConfirma.PerformClick()
                                               Case TypeOf f Is frmChamadosCliente
                                                   Dim frm = CType(f, frmChamadosCliente)
                                                   ' GetRowCellDisplayText returns the text the grid
                                                   ' shows for the type and status columns, not their
                                                   ' stored codes. That is why names are expected here.
                                                   wc_nomes = frm.GridView1.GetRowCellDisplayText(0, frm.colcodtipo) & "/" & frm.GridView1.GetRowCellDisplayText(0, frm.colcodstatus)
                                           End Select
                                       End Sub)
        ' 30 % of the income of 3000.
        Assert.True(wn_limite = 900, wn_limite & " " & String.Join(";", wl_mensagens))
        Assert.Equal("NEGATIVAÇÃO/FECHADA", wc_nomes)

        pela_ribbon("BarButtonItem3", Sub(f)
                                          If TypeOf f Is frmChamadoAdm Then
                                              Dim frm = CType(f, frmChamadoAdm)
                                              ' The status filter is set to 1 before SimpleButton5
                                              ' loads the grid. The customer's row is then located
                                              ' through tbChamado by the name saved earlier.
                                              frm.cmbStatus.EditValue = 1
                                              frm.SimpleButton5.PerformClick()
                                              ' The DataTable index is turned into a grid handle.
                                              ' If the filter left no row for the name,
                                              ' Select(...)(0) throws and the test fails there.
                                              Dim h = frm.GridView1.GetRowHandle(frm.tbChamado.Rows.IndexOf(frm.tbChamado.Select("nome='CLIENTE RENDA'")(0)))
                                              wc_nomes = frm.GridView1.GetRowCellDisplayText(h, frm.colcodtipo) & "/" & frm.GridView1.GetRowCellDisplayText(h, frm.colcodstatus)
                                          End If
                                      End Sub)
        Assert.Equal("NEGATIVAÇÃO/FECHADA", wc_nomes)

        pela_ribbon("BarButtonItem66", Sub(f)
                                           If TypeOf f Is frmPR_Combos Then
                                               Dim frm = CType(f, frmPR_Combos)
                                               ' The lookup right after cmdNovo needs 'COMBO
                                               ' QUINTA' already saved. It relies on the creation
                                               ' form below being handled and confirmed while
                                               ' cmdNovo's click is still running.
                                               frm.cmdNovo.PerformClick()
                                               Dim h = frm.GridView1.GetRowHandle(frm.tbCombos.Rows.IndexOf(frm.tbCombos.Select("descricao='COMBO QUINTA'")(0)))
                                               wc_nomes = frm.GridView1.GetRowCellDisplayText(h, frm.GridColumn1) & "/" & frm.GridView1.GetRowCellDisplayText(h, frm.colcod_status)
                                           ElseIf TypeOf f Is frmPR_ComboCriar Then
                                               Dim frm = CType(f, frmPR_ComboCriar)
                                               frm.txtDescricao.Text = "COMBO QUINTA"
                                               ' Type 2 with quantity 3 and value 10 is what the
                                               ' list later shows as "A PARTIR DA QUANTIDADE DE
                                               ' ITENS", with the new combo's status PENDENTE.
                                               frm.optTipo.EditValue = 2
                                               frm.calQtd.Value = 3
                                               frm.calValor.Value = 10
                                               frm.SimpleButton1.PerformClick()
                                               frm.SimpleButton2.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("A PARTIR DA QUANTIDADE DE ITENS/PENDENTE", wc_nomes)
    End Sub

    ' A combo of product lists whose cents add up to its value (1,10 + 2,20 = 3,30) is saved.
    <Fact>
    Public Sub Combo_de_listas_com_centavos_salva()
        pela_ribbon("BarButtonItem66", Sub(f)
                                           If TypeOf f Is frmPR_Combos Then
                                               CType(f, frmPR_Combos).cmdNovo.PerformClick()
                                           ElseIf TypeOf f Is frmPR_ComboCriar Then
                                               Dim frm = CType(f, frmPR_ComboCriar)
                                               frm.txtDescricao.Text = "COMBO CENTAVOS"
                                               frm.optTipo.EditValue = 1
                                               frm.calQtd.Value = 2
                                               ' A Decimal literal keeps the cents exact. 1.1D +
                                               ' 2.2D is exactly 3.3D, whereas the same sum in
                                               ' Double is not exactly 3.3.
                                               frm.calValor.Value = 3.3D
                                               ' SimpleButton1 must run before the list rows are
                                               ' edited. Rows(0) and Rows(1) must exist at this
                                               ' point for the quantity of 2, and SimpleButton2
                                               ' then saves.
                                               frm.SimpleButton1.PerformClick()
                                               frm.DsBancas.pr_combolista.Rows(0)("valorlista") = 1.1D
                                               frm.DsBancas.pr_combolista.Rows(1)("valorlista") = 2.2D
                                               frm.SimpleButton2.PerformClick()
                                           End If
                                       End Sub)
        ' Exactly one saved header with this description is expected. On failure, the message
        ' shows the screen's messages.
        Assert.True(1 = CInt(sql("select count(*) from pr_combocabec where descricao='COMBO CENTAVOS'")), String.Join(";", wl_mensagens))
    End Sub

    ' Defaults: points given to a new model's colour in Modelos › Pontos are listed by Produtos Pontuados; Configuração
    ' de Marketplace Avançado saves with a computer authorized as licence activation writes it.
    <Fact>
    Public Sub Pontos_de_modelo_novo_e_configuracao_avancada_salva()
        ' A supplier is inserted only when the table is empty, so a database that already has one
        ' is left as it is.
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN PONTOS', 'FORN PONTOS')")
        consulta("update parametros set controle_pontos=1")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values ('MODELO PONTOS', 1, 1, 1, 1, 1)")
        ' max(codigo) read right after the insert is taken as the new model's code. The colour row
        ' below is tied to it, with cor_aux 'PRETO'.
        Dim wn_modelo As Integer = sql("select max(codigo) from modelo")
        sql("insert into modelo_cor (cod_modelo,cod_cor,cor_aux) values (@p0,1,'PRETO')", wn_modelo)
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                ' The model screen is narrowed to the new model
                                                ' first, so cmdPontos acts on it and not on whatever
                                                ' row happens to be focused.
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                CType(f, frmModelos).cmdPontos.PerformClick()
                                            ElseIf TypeOf f Is frmAlterarPontosModelo Then
                                                clicar(f, CType(f, frmAlterarPontosModelo).navPontosUnico)
                                                clicar(f, CType(f, frmAlterarPontosModelo).navAtualizar)
                                            ElseIf TypeOf f Is frmPegaPontos Then
                                                CType(f, frmPegaPontos).SpinEdit1.EditValue = 7
                                                CType(f, frmPegaPontos).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Dim wc_listado As String = ""
        pela_ribbon("BarButtonItem67", Sub(f)
                                           If TypeOf f Is frmProdutosPontuados Then
                                               Dim g = CType(f, frmProdutosPontuados).GridView1
                                               CType(f, frmProdutosPontuados).SimpleButton5.PerformClick()
                                               ' This collects the pontos of every grid row whose
                                               ' modelo_descricao is 'MODELO PONTOS' and joins them
                                               ' with ";". Only a single listed row with 7 gives
                                               ' exactly "7".
                                               wc_listado = String.Join(";", Enumerable.Range(0, g.RowCount).Where(Function(h) g.GetRowCellValue(h, "modelo_descricao") = "MODELO PONTOS").Select(Function(h) g.GetRowCellValue(h, "pontos")))
                                           End If
                                       End Sub)
        Assert.True("7" = wc_listado, String.Join(";", wl_mensagens))

        sql("insert into computadores (nome, serie, autorizado) values ('MAQUINA QUINTA', 'MAQUINA QUINTA', 1)")
        ' mp_avancado is turned on only around the configuration screen, and set back to 0 once
        ' pela_ribbon returns.
        sql("update mp_parametros set mp_avancado=1")
        pela_ribbon("BarButtonItem316", Sub(f)
                                            If TypeOf f Is frmConfiguraAutomatizacao Then clicar(f, CType(f, frmConfiguraAutomatizacao).navSalvar)
                                        End Sub)
        sql("update mp_parametros set mp_avancado=0")
        ' Messages containing "sucesso" are dropped. Any other message left over makes the joined
        ' text non-empty and fails the test.
        Assert.Equal("", String.Join(";", wl_mensagens.Where(Function(m) Not m.Contains("sucesso"))))
    End Sub

    ' Columns: a receipt without an order, as the stores write it, is listed with its quantity and status and
    ' reversed; Movimentação de Pedidos por Status shows a move's user and status; Manutenção Napp lists a setting
    ' with its store and deletes it.
    <Fact>
    Public Sub Recebimento_movimentacao_e_napp_com_suas_colunas()
        ' The receipt is inserted with an explicit codigo 9501 and no order. @p0 supplies today's
        ' date for both datarecebe and dtdocumento.
        sql("insert into sp_cabec (codigo, cod_status, cod_loja, cod_lojafeito, cod_usuario, datarecebe, qtdtotal, dtdocumento, vldocumento, nrdocumento, obsmarca) values (9501, 1, 1, 1, 1, @p0, 12, @p0, 340, 'NF 77', 'MARCA QUINTA')", Today)
        Dim wc_linha As String = ""
        pela_ribbon("BarButtonItem44", Sub(f)
                                           If TypeOf f Is frmSP_Recebimentos Then
                                               Dim frm = CType(f, frmSP_Recebimentos)
                                               frm.SimpleButton5.PerformClick()
                                               Dim h = frm.GridView1.GetRowHandle(frm.tbCabec.Rows.IndexOf(frm.tbCabec.Select("codigo=9501")(0)))
                                               frm.GridView1.FocusedRowHandle = h
                                               ' The reversal runs before the columns are read, and
                                               ' the same handle h is reused afterwards. The status
                                               ' column therefore reads the state after the
                                               ' reversal.
                                               clicar(frm, frm.navEstorno)
                                               ' The columns are read in a fixed order, each
                                               ' followed by ";": quantity, document number,
                                               ' GridColumn1, user and status. This explains the
                                               ' trailing ";" in the expected text.
                                               For Each c In {frm.colqtdtotal, frm.colnrdocumento, frm.GridColumn1, frm.colcod_usuario, frm.colcod_status}
                                                   wc_linha &= frm.GridView1.GetRowCellDisplayText(h, c) & ";"
                                               Next
                                           End If
                                       End Sub)
        ' The expected values trace back to the insert: 12 is qtdtotal, 'NF 77' is nrdocumento and
        ' 'MARCA QUINTA' is obsmarca. ADMIN is user 1 shown by name, and ESTORNADO is the status
        ' after navEstorno.
        Assert.Equal("12;NF 77;MARCA QUINTA;ADMIN;ESTORNADO;", wc_linha)

        ' The virtual store is set to 1 only where it is null, so an existing setting is kept.
        sql("update mp_parametros set cod_lojavirtual=1 where cod_lojavirtual is null")
        sql("insert into mp_canal (codigo, descricao, descricaomp) values (9502, 'CANAL QUINTA', 'canalquinta')")
        sql("insert into mp_pedido (cod_canal, cod_status, cod_lojaacao, fnome, dtcompra, vltotal) values (9502, 1, 1, 'PEDIDO QUINTA', @p0, 10)", Today)
        ' The status change targets the order just inserted, found as max(codigo). The screen
        ' below reads the resulting history row, which carries the order's fnome.
        WebServiceLocal.frmMP_Auto_MudaStatus(1, sql("select max(codigo) from mp_pedido"), 1, 2, 1, "MOVIDO")
        pela_ribbon("BarButtonItem142", Sub(f)
                                            If TypeOf f Is frmMP_PedidosRecusa Then
                                                Dim frm = CType(f, frmMP_PedidosRecusa)
                                                frm.SimpleButton5.PerformClick()
                                                Dim tb As DataTable = frm.dsPedido.Tables("mp_statuspedidohistorico")
                                                Dim h = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("fnome='PEDIDO QUINTA'")(0)))
                                                ' GridColumn6 and GridColumn10 are expected to show
                                                ' the moving user's name and the status name, in
                                                ' that order.
                                                wc_linha = frm.GridView1.GetRowCellDisplayText(h, frm.GridColumn6) & ";" & frm.GridView1.GetRowCellDisplayText(h, frm.GridColumn10)
                                            End If
                                        End Sub)
        Assert.True("ADMIN;AGUARDANDO PROCESSAMENTO" = wc_linha, String.Join(";", wl_mensagens))

        Dim wc_loja As String = ""
        pela_ribbon("ribNapp", Sub(f)
                                   If TypeOf f Is frmManutencaoNapp Then
                                       Dim frm = CType(f, frmManutencaoNapp)
                                       ' navIncluir opens the editor handled below. Once it
                                       ' returns, the first parameter row's fantasia is read, then
                                       ' navExcluir removes the setting.
                                       clicar(frm, frm.navIncluir)
                                       wc_loja = frm.tbParametros.Rows(0)("fantasia")
                                       clicar(frm, frm.navExcluir)
                                   ElseIf TypeOf f Is frmManutencaoNappEditar Then
                                       CType(f, frmManutencaoNappEditar).txtHost.Text = "127.0.0.1"
                                       CType(f, frmManutencaoNappEditar).txtUsuario.Text = "NAPP"
                                       CType(f, frmManutencaoNappEditar).txtSenha.Text = "NAPP"
                                       CType(f, frmManutencaoNappEditar).cmdConfirma.PerformClick()
                                   End If
                               End Sub)
        Assert.True("LOJA 1" = wc_loja, String.Join(";", wl_mensagens))
        ' Zero rows after the delete show that the screen's delete reached the database, not only
        ' the grid.
        Assert.Equal(0, CInt(sql("select count(*) from napp_parametros")))
    End Sub

End Class
