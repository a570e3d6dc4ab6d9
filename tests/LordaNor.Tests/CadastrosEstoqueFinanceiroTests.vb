' Registers, stock, payables and store-credit screens tried as a user does: each job from its own screen code against the SQL Server stand-in.
Imports LordaNor

Public Class CadastrosEstoqueFinanceiroTests

    ''' <summary>
    ''' Every test relies on this shared global state: pt-BR culture makes numbers show with a
    ''' decimal comma (the "2,50" markup check depends on it), and the access type, customer number,
    ''' direct connection, user type, store and form size are set before any screen is built.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.cod_loja = 0
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    ' Answers Sim/Ok to the program's dialogs, keeping each message, and hands every other dialog once to wp_outro.
    Private Function responder_dialogos(wl_mensagens As List(Of String), Optional wp_outro As Action(Of System.Windows.Forms.Form) = Nothing) As System.Windows.Forms.Timer
        ' A Windows Forms timer ticks on the UI thread's message loop, so it also fires while a
        ' modal dialog's loop is running and can answer that dialog; callers stop it by disposing
        ' it at the end of their Using block.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        ' The set remembers the forms already handed to wp_outro, so a dialog still open on a
        ' later tick is not handled twice.
        Dim wl_atendidos As New HashSet(Of System.Windows.Forms.Form)
        AddHandler tm.Tick, Sub()
                                ' ToList takes a copy first, because clicking a button can close
                                ' forms and change OpenForms while the loop runs.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then
                                        CType(frm, frmConfirma).cmdSim.PerformClick()
                                    ElseIf TypeOf frm Is frmMensagem Then
                                        ' The message text is read from the global body before Ok
                                        ' closes the dialog.
                                        wl_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    ElseIf wp_outro IsNot Nothing AndAlso frm.Modal AndAlso frm.Visible AndAlso Not carregando() AndAlso wl_atendidos.Add(frm) Then
                                        wp_outro(frm)
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    Private Function carregando() As Boolean
        ' A stack trace is built and searched for any frame whose method is named OnLoad, which is
        ' true when a tick fires while a form is still loading and pumping messages.
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod().Name = "OnLoad")
    End Function

    ' Clicks the nav bar link of the item as the user does.
    Private Sub clicar(frm As System.Windows.Forms.Control, item As DevExpress.XtraNavBar.NavBarItem)
        ' The search goes depth first through nested controls and looks for a Button whose Tag is
        ' a NavBarItemLink for the wanted item.
        For Each c As System.Windows.Forms.Control In frm.Controls
            If TypeOf c Is System.Windows.Forms.Button AndAlso TypeOf c.Tag Is DevExpress.XtraNavBar.NavBarItemLink AndAlso CType(c.Tag, DevExpress.XtraNavBar.NavBarItemLink).Item Is item Then
                CType(c, System.Windows.Forms.Button).PerformClick()
                ' Return ends only this level of the recursion; the callers go on scanning their
                ' remaining controls.
                Return
            End If
            clicar(c, item)
        Next
    End Sub

    ' Picks a value in a bound field and leaves it, so the value reaches the bound row.
    Private Sub escolher(campo As DevExpress.XtraEditors.BaseEdit, valor As Object)
        campo.EditValue = valor
        ' WriteValue pushes the value to the bound row at once, with no change of focus; the
        ' editor must have at least one binding.
        campo.DataBindings(0).WriteValue()
    End Sub

    Private Function consulta(wc_sql As String) As DataTable
        ' Selects, inserts and updates in these tests all go through this single call, always with
        ' 1 as its first argument.
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' The largest code is taken as the row just inserted; on an empty table max() is NULL and
        ' the conversion to Integer throws.
        Return consulta("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    Private Function inserir(wc_sql As String, wc_tabela As String) As Integer
        consulta(wc_sql)
        Return ultimo_codigo(wc_tabela)
    End Function

    Private Function unico() As String
        ' Nine digits, so 14:03:05.123 gives "140305123".
        Return Format(Now, "HHmmssfff")
    End Function

    ' A brand, group, gender, category and one model colour with stock at store 1.
    Private Function modelo_com_estoque(wc_nome As String) As Integer
        ' The brand code is returned, because the stock report test filters by brand.
        Dim wn_marca As Integer = inserir("insert into marca (descricao) values ('MARCA " & wc_nome & "')", "marca")
        ' Group and gender get an explicit code of max+1, while brand and category leave codigo
        ' out of the insert.
        Dim wn_grupo As Integer = inserir("insert into grupo (codigo, descricao) select isnull(max(codigo),0)+1, 'GRUPO " & wc_nome & "' from grupo", "grupo")
        Dim wn_genero As Integer = inserir("insert into genero (codigo, descricao) select isnull(max(codigo),0)+1, 'GENERO " & wc_nome & "' from genero", "genero")
        Dim wn_categoria As Integer = inserir("insert into categoria (descricao) values ('CATEG " & wc_nome & "')", "categoria")
        Dim wn_modelo As Integer = inserir("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO " & wc_nome & "', " & wn_marca & ", " & wn_grupo & ", " & wn_genero & ", " & wn_categoria & ")", "modelo")
        Dim wn_modelocor As Integer = inserir("insert into modelo_cor (cod_modelo, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", 'PRETO', 40, 100)", "modelo_cor")
        Dim wn_produto As Integer = inserir("insert into produto (cod_modelocor) values (" & wn_modelocor & ")", "produto")
        ' Five units at store 1, priced 100 to sell and 40 at cost on the model colour, so the
        ' markup is 500 / 200 = 2,50.
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, cod_marca, qtde) values (1, " & wn_produto & ", " & wn_modelo & ", " & wn_marca & ", 5)")
        Return wn_marca
    End Function

    ' The payables lookups: group, subgroup, cost centre, bill location and the title statuses.
    Private Sub tabelas_contas_pagar(ByRef wn_ccusto As Integer, ByRef wn_subgrupo As Integer, ByRef wn_local As Integer)
        For Each st In {"1, 'ABERTO'", "2, 'PAGO'", "3, 'CANCELADO'"}
            ' Substring(0, 1) takes the one-digit code from each pair so an existing status is not
            ' inserted again; this works only for single-digit codes.
            If consulta("select codigo from cp_statustitulo where codigo=" & st.Substring(0, 1)).Rows.Count = 0 Then consulta("insert into cp_statustitulo (codigo, descricao) values (" & st & ")")
        Next
        ' Order max+1 puts the new group after the existing ones.
        Dim wn_grupo As Integer = inserir("insert into cp_grupo (descricao, ativo, ordem) values ('GRUPO CP', 1, (select isnull(max(ordem),0)+1 from cp_grupo))", "cp_grupo")
        wn_subgrupo = inserir("insert into cp_subgrupo (descricao, cod_grupo, ativo, incidencia, iddre) values ('SUB CP', " & wn_grupo & ", 1, 0, 0)", "cp_subgrupo")
        wn_ccusto = inserir("insert into cp_ccusto (descricao, ativo, cod_loja) values ('CC CP', 1, 1)", "cp_ccusto")
        wn_local = inserir("insert into cp_localtitulo (codigo, descricao) select isnull(max(codigo),0)+1, 'CARTEIRA' from cp_localtitulo", "cp_localtitulo")
        ' The current account and the payment form are inserted only when their tables are empty,
        ' so later runs reuse the first row.
        If consulta("select codigo from cp_contacorrente").Rows.Count = 0 Then consulta("insert into cp_contacorrente (codigo, descricao, ativo) values (1, 'CAIXA', 1)")
        If consulta("select codigo from cp_formapagto").Rows.Count = 0 Then consulta("insert into cp_formapagto (codigo, descricao) values (1, 'BOLETO')")
    End Sub

    <Fact>
    Public Sub Novo_inventario_escolhe_a_loja_na_lista_de_lojas()
        ' The start store is not yet active in the back office on a new database.
        consulta("update loja set ativoretaguarda=1 where codigo=1")
        Dim wl_mensagens As New List(Of String)
        Dim wn_loja As Integer = -1
        Dim wn_escolhida As Integer = 0
        ' My.Forms gives the default instance; Using disposes it when the test ends.
        Using frm = LordaNor.My.MyProject.Forms.frmInventarios
            Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                            If TypeOf f Is frmLojasSelecionar Then
                                                                Dim frm_loja = CType(f, frmLojasSelecionar)
                                                                ' The focused row handle is set straight from the
                                                                ' table index of store 1, and the chosen code is
                                                                ' recorded before the select link is clicked.
                                                                frm_loja.GridView1.FocusedRowHandle = frm_loja.tbLoja.Rows.IndexOf(frm_loja.tbLoja.Select("codigo=1")(0))
                                                                wn_escolhida = 1
                                                                clicar(f, CType(f, frmLojasSelecionar).navSelecionar)
                                                            Else
                                                                ' The inventory form is read for the store the
                                                                ' picker left in stLoja, and any other dialog is
                                                                ' disposed so the flow goes on.
                                                                If TypeOf f Is frmInventario Then wn_loja = stLoja.codigo
                                                                f.Dispose()
                                                            End If
                                                        End Sub)
                frm.Show()
                frm.cmdNovoInventarioGeral.PerformClick()
            End Using
        End Using
        Assert.Empty(wl_mensagens)
        ' confirma shows the picker was confirmed and not cancelled.
        Assert.True(stLoja.confirma)
        Assert.True(wn_escolhida > 0)
        Assert.Equal(wn_escolhida, wn_loja)
    End Sub

    <Fact>
    Public Sub Novo_modelo_pede_a_descricao_e_depois_e_salvo()
        ' Brand, group, gender and category come from this run's model, and any missing lookups
        ' are inserted with one row each.
        Dim wc_nome As String = "PROD" & unico()
        modelo_com_estoque(wc_nome)
        If consulta("select codigo from cor").Rows.Count = 0 Then consulta("insert into cor (descricao) values ('PRETO')")
        If consulta("select codigo from subcategoria").Rows.Count = 0 Then consulta("insert into subcategoria (descricao) values ('GERAL')")
        If consulta("select codigo from colecao").Rows.Count = 0 Then consulta("insert into colecao (descricao) values ('VERAO')")
        If consulta("select codigo from unidade").Rows.Count = 0 Then consulta("insert into unidade (codigo, descricao) values (1, 'PAR')")
        Dim wn_tamanho As Integer = inserir("insert into tamanho (descricao, ordem) values ('38', 1)", "tamanho")
        ' The shared product and model state is reset, so a value left by an earlier test cannot
        ' make confirma true already.
        stProduto.cod_modelo = 0
        stProduto.confirma = False
        stModelo.cod_fornecedorfiltrar = 0
        Dim wl_mensagens As New List(Of String)
        Using frm = LordaNor.My.MyProject.Forms.frmProduto
            Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                            ' Rows.Add appends a row, but the values are written
                                                            ' to Rows(0), which is the new row only when the
                                                            ' table was empty; the dialog is then disposed.
                                                            VariaveisPublicas.tbTamanhoAux.Rows.Add()
                                                            With VariaveisPublicas.tbTamanhoAux.Rows(0)
                                                                .Item("codigo") = wn_tamanho
                                                                .Item("descricao") = "38"
                                                                .Item("ordem") = 1
                                                            End With
                                                            f.Dispose()
                                                        End Sub)
                frm.Show()
                ' Saving with no description must give exactly one message.
                frm.SimpleButton1.PerformClick()
                Assert.Equal({"Informe a descrição do modelo."}, wl_mensagens)

                ' The four lookups are written through their bindings, each set to the code of the
                ' row just made by modelo_com_estoque.
                frm.TextEdit1.Text = "MODELO NOVO " & wc_nome
                escolher(frm.LookUpEdit1, ultimo_codigo("marca"))
                escolher(frm.LookUpEdit2, ultimo_codigo("grupo"))
                escolher(frm.LookUpEdit3, ultimo_codigo("genero"))
                escolher(frm.LookUpEdit6, ultimo_codigo("categoria"))
                frm.SimpleButton3.PerformClick()
                frm.SimpleButton4.PerformClick()
                frm.SimpleButton1.PerformClick()
            End Using
        End Using
        ' The list must still hold only the first message, so the second save passed validation.
        Assert.Equal({"Informe a descrição do modelo."}, wl_mensagens)
        Assert.True(stProduto.confirma)
        ' The save leaves the new model's code in stProduto.cod_modelo, which is used to read the
        ' stored description.
        Assert.Equal("MODELO NOVO " & wc_nome, consulta("select descricao from modelo where codigo=" & stProduto.cod_modelo).Rows(0)(0))
        ' One colour in one size makes one product.
        Assert.Equal(1, consulta("select produto.codigo from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & stProduto.cod_modelo).Rows.Count)
    End Sub

    <Fact>
    Public Sub Relatorio_de_estoque_mostra_marca_modelo_grupo_e_categoria()
        Dim wc_nome As String = "EST" & unico()
        Dim wn_marca As Integer = modelo_com_estoque(wc_nome)
        ' The screen opens on the first brand and the first supplier.
        If consulta("select codigo from fornecedor").Rows.Count = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN ESTOQUE', 'FORN ESTOQUE LTDA')")
        Dim wl_mensagens As New List(Of String)
        Using tm = responder_dialogos(wl_mensagens)
            Using frm As New frmCR_Estoque
                frm.Show()
                ' Filtering by this run's brand limits the grid to one row.
                frm.LookUpEdit1.EditValue = wn_marca
                frm.cmdFiltrar.PerformClick()
                Assert.Empty(wl_mensagens)
                Assert.Equal(1, frm.GridView1.RowCount)
                Assert.Equal("MARCA " & wc_nome, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao))
                Assert.Equal("MODELO " & wc_nome, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao1))
                Assert.Equal("GRUPO " & wc_nome, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao2))
                Assert.Equal("CATEG " & wc_nome, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao3))
                ' 5 pairs at 100 over 5 pairs at 40.
                Assert.Equal("2,50", frm.lblMarkupMedio.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub XML_de_fornecedor_importado_fica_pendente_e_vai_para_a_conciliacao()
        ' The last 15 digits come from the time, so each run's key is different.
        Dim wc_chave As String = "35261112345678000195550010000" & unico().PadLeft(15, "0"c)
        ' Supplier and store with this run's CNPJs, as the screen finds them before reconciling; the store stays out of the active ones.
        Dim wc_cnpjemit As String = "12" & unico() & "000"
        Dim wc_cnpjloja As String = "98" & unico() & "000"
        Dim wn_fornecedor As Integer = inserir("insert into fornecedor (fantasia, razao) values ('CALCADOS XML', 'CALCADOS XML LTDA')", "fornecedor")
        ' The supplier's address and the store both store the CNPJ in the form
        ' RotinasNFE.retorna_cnpj_padrao gives, which is the form the screen looks up.
        consulta("insert into fornecedor_endereco (cod_fornecedor, cnpj, razao) values (" & wn_fornecedor & ", '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpjemit) & "', 'CALCADOS XML LTDA')")
        consulta("insert into loja (fantasia, cnpj, ativo) values ('LOJA XML', '" & RotinasNFE.retorna_cnpj_padrao(wc_cnpjloja) & "', 0)")
        Dim arq As String = IO.Path.Combine(IO.Path.GetTempPath(), "nfe" & wc_chave & ".xml")
        IO.File.WriteAllText(arq,
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe" & wc_chave & """ versao=""4.00"">" &
            "<ide><nNF>7788</nNF><serie>1</serie><dhEmi>2026-11-03T10:15:00-03:00</dhEmi></ide>" &
            "<emit><CNPJ>" & wc_cnpjemit & "</CNPJ><xNome>CALCADOS XML LTDA</xNome><enderEmit><xLgr>RUA A</xLgr><nro>1</nro><xBairro>CENTRO</xBairro><cMun>3550308</cMun><xMun>SAO PAULO</xMun><UF>SP</UF><CEP>01001000</CEP></enderEmit><IE>111</IE></emit>" &
            "<dest><CNPJ>" & wc_cnpjloja & "</CNPJ></dest>" &
            "<det nItem=""1""><prod><cProd>REF1</cProd><cEAN>SEM GTIN</cEAN><xProd>TENIS</xProd><NCM>64041100</NCM><qCom>2.0000</qCom><vUnCom>50.00</vUnCom></prod><imposto><ICMS><ICMS00><vICMS>12.00</vICMS></ICMS00></ICMS></imposto></det>" &
            "<total><ICMSTot><vICMS>12.00</vICMS><vProd>100.00</vProd><vDesc>0.00</vDesc><vPIS>0</vPIS><vCOFINS>0</vCOFINS><vNF>100.00</vNF></ICMSTot></total>" &
            "<cobr><dup><nDup>001</nDup><dVenc>2026-12-03</dVenc><vDup>100.00</vDup></dup></cobr><infAdic><infCpl>TESTE</infCpl></infAdic>" &
            "</infNFe></NFe></nfeProc>")
        Dim wl_mensagens As New List(Of String)
        Dim wl_conciliar As Boolean = False
        ' The parameter is set to 'C' on every row of parametros before the screen opens.
        consulta("update parametros set recebimentocompleto='C'")
        Using frm As New frmCompraXML
            Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                            If TypeOf f Is frmCompraXML_Conciliar Then wl_conciliar = True
                                                            f.Dispose()
                                                        End Sub)
                frm.Show()
                Dim ds As New DataSet
                ' The file is read into a DataSet, which capturar_arquivo_readxml loads into the
                ' repository.
                ds.ReadXml(arq)
                Assert.True(frm.capturar_arquivo_readxml(ds))
                ' The key finds the imported note, and its first row must have status 1.
                Assert.True(frm.filtrar_repositorio(1, 0, wc_chave, 0))
                Assert.Equal(1, CInt(frm.tbRepositorio.Rows(0)("cod_status")))
                ' Reconciling opens the reconciliation dialog, which the callback records and
                ' disposes.
                frm.cmdConciliar.PerformClick()
            End Using
        End Using
        Assert.Empty(wl_mensagens)
        Assert.True(wl_conciliar)
    End Sub

    <Fact>
    Public Sub Contas_pagas_lista_os_titulos_pagos_do_mes()
        Dim wn_ccusto, wn_subgrupo, wn_local As Integer
        tabelas_contas_pagar(wn_ccusto, wn_subgrupo, wn_local)
        Dim wn_fornecedor As Integer = inserir("insert into fornecedor (fantasia, razao) values ('FORN PAGOS', 'FORN PAGOS LTDA')", "fornecedor")
        ' Today's date as a quoted yyyy-MM-dd literal, used for issue, entry, due and payment
        ' dates.
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        Dim wc_nota As String = "PG" & unico()
        Dim wn_nota As Integer = inserir("insert into cp_nota (nota, cod_ccusto, cod_fornecedor, cod_grupo, cod_subgrupo, dtemissao, dtlanca, vlbruto, vldesconto, vlliquido) values ('" & wc_nota & "', " & wn_ccusto & ", " & wn_fornecedor & ", " & ultimo_codigo("cp_grupo") & ", " & wn_subgrupo & ", " & wc_hoje & ", " & wc_hoje & ", 80, 0, 80)", "cp_nota")
        ' Status 2 with payment today puts the title in the current month's paid list.
        consulta("insert into cp_titulo (cod_nota, nparcela, titulo, cod_local, cod_status, extra, dtvencimento, dtpagamento, vloriginal, vlpago, vldesconto, vljuros) values (" & wn_nota & ", 1, '" & wc_nota & "', " & wn_local & ", 2, 'N', " & wc_hoje & ", " & wc_hoje & ", 80, 80, 0, 0)")
        Dim wl_mensagens As New List(Of String)
        Using tm = responder_dialogos(wl_mensagens)
            Using frm As New frmTitulo_Pagos
                frm.Show()
                frm.SimpleButton5.PerformClick()
                Assert.Empty(wl_mensagens)
                ' Only rows with this run's title are counted, so titles from other runs do not
                ' matter.
                Assert.Single(frm.tbTitulo.Select("titulo='" & wc_nota & "'"))
            End Using
        End Using
    End Sub

    ' Reopening the supplier picker and cancelling keeps the supplier picked before for the search.
    <Fact>
    Public Sub Contas_pagas_do_fornecedor_apos_cancelar_o_seletor()
        Dim wn_ccusto, wn_subgrupo, wn_local As Integer
        tabelas_contas_pagar(wn_ccusto, wn_subgrupo, wn_local)
        Dim wn_fornecedor As Integer = inserir("insert into fornecedor (fantasia, razao) values ('FORN SELETOR', 'FORN SELETOR LTDA')", "fornecedor")
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        Dim wc_nota As String = "PS" & unico()
        Dim wn_nota As Integer = inserir("insert into cp_nota (nota, cod_ccusto, cod_fornecedor, cod_grupo, cod_subgrupo, dtemissao, dtlanca, vlbruto, vldesconto, vlliquido) values ('" & wc_nota & "', " & wn_ccusto & ", " & wn_fornecedor & ", " & ultimo_codigo("cp_grupo") & ", " & wn_subgrupo & ", " & wc_hoje & ", " & wc_hoje & ", 80, 0, 80)", "cp_nota")
        consulta("insert into cp_titulo (cod_nota, nparcela, titulo, cod_local, cod_status, extra, dtvencimento, dtpagamento, vloriginal, vlpago, vldesconto, vljuros) values (" & wn_nota & ", 1, '" & wc_nota & "', " & wn_local & ", 2, 'N', " & wc_hoje & ", " & wc_hoje & ", 80, 80, 0, 0)")
        Dim wl_mensagens As New List(Of String)
        Dim wn_aberturas As Integer = 0
        Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                        If TypeOf f Is frmFornecedor Then
                                                            ' The first opening selects this run's supplier and
                                                            ' the second leaves through Sair, so the first
                                                            ' choice must still be used.
                                                            wn_aberturas += 1
                                                            With CType(f, frmFornecedor)
                                                                If wn_aberturas = 1 Then
                                                                    .GridView1.FocusedRowHandle = .GridView1.GetRowHandle(.tbFornecedor.Rows.IndexOf(.tbFornecedor.Select("codigo=" & wn_fornecedor)(0)))
                                                                    clicar(f, .navSelecionar)
                                                                Else
                                                                    clicar(f, .navSair)
                                                                End If
                                                            End With
                                                        End If
                                                    End Sub)
            Using frm As New frmTitulo_Pagos
                frm.Show()
                frm.radioFornecedor.EditValue = 1
                frm.radioVence.EditValue = 2
                For i = 1 To 2
                    ' The private handler runs twice by reflection, with Nothing as both sender
                    ' and arguments, which opens the supplier picker twice.
                    GetType(frmTitulo_Pagos).GetMethod("GroupControl4_CustomButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
                Next
                frm.SimpleButton5.PerformClick()
                ' Two openings show that both handler calls reached the picker.
                Assert.Equal(2, wn_aberturas)
                Assert.Empty(wl_mensagens)
                Assert.Single(frm.tbTitulo.Select("titulo='" & wc_nota & "'"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Nota_lancada_aparece_em_contas_a_pagar()
        Dim wn_ccusto, wn_subgrupo, wn_local As Integer
        tabelas_contas_pagar(wn_ccusto, wn_subgrupo, wn_local)
        ' The supplier is set in the shared note state before the entry screen opens.
        stPagarNota.codigofornecedor = inserir("insert into fornecedor (fantasia, razao) values ('FORN NOTAS', 'FORN NOTAS LTDA')", "fornecedor")
        Dim wc_nota As String = "NL" & unico()
        Dim wl_mensagens As New List(Of String)
        ' The bills screen opens the entry screen for a new bill, as its Novo item does.
        Using frm = LordaNor.My.MyProject.Forms.frmNotas
            Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                            If TypeOf f Is frmNotasLancar Then
                                                                ' BeginInvoke runs these steps on the dialog's own
                                                                ' message loop, so the timer can answer the messages
                                                                ' and the instalment dialog they open instead of
                                                                ' waiting inside this tick.
                                                                f.BeginInvoke(New Action(Sub()
                                                                                             With CType(f, frmNotasLancar)
                                                                                                 ' Saving before any field is filled gives the
                                                                                                 ' cost-centre message the assert below expects.
                                                                                                 clicar(f, .navSalvar)
                                                                                                 .TextEdit1.Text = wc_nota
                                                                                                 .LookUpEdit1.EditValue = wn_ccusto
                                                                                                 .SearchLookUpEdit1.EditValue = wn_subgrupo
                                                                                                 .CalcEdit1.Value = 150
                                                                                                 .CalcEdit3.Value = 150
                                                                                                 ' Adding instalments opens the instalment dialog,
                                                                                                 ' which the ElseIf branch answers with the bill
                                                                                                 ' location.
                                                                                                 clicar(f, .navIncluirParcelas)
                                                                                                 clicar(f, .navSalvar)
                                                                                             End With
                                                                                         End Sub))
                                                            ElseIf TypeOf f Is frmNotasLancarParcelamento Then
                                                                With CType(f, frmNotasLancarParcelamento)
                                                                    .LookUpEdit1.EditValue = wn_local
                                                                    .cmdConfirma.PerformClick()
                                                                End With
                                                            End If
                                                        End Sub)
                frm.Show()
                frm.cmdNovo1.PerformClick()
            End Using
        End Using
        ' Exactly one message means the second save passed validation.
        Assert.Equal({"Selecione o CENTRO DE CUSTO."}, wl_mensagens)
        Dim tb As DataTable = consulta("select cp_titulo.cod_status, cp_nota.dtlanca from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cp_nota.nota='" & wc_nota & "'")
        Assert.Equal(1, tb.Rows.Count)
        ' The saved title has status 1 and an entry date of today.
        Assert.Equal(1, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal(Today, CDate(tb.Rows(0)("dtlanca")))
        ' A new timer answers any dialog from the payables screen; its messages are not checked.
        Using tm = responder_dialogos(wl_mensagens)
            Using frm As New frmTitulo_Pagar
                frm.Show()
                frm.SimpleButton5.PerformClick()
                Assert.Single(frm.tbTitulo.Select("titulo='" & wc_nota & "'"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Nova_provisao_pede_o_centro_de_custo_e_entra_na_lista()
        Dim wn_ccusto, wn_subgrupo, wn_local As Integer
        tabelas_contas_pagar(wn_ccusto, wn_subgrupo, wn_local)
        Dim wl_mensagens As New List(Of String)
        Using frm As New frmProvisoes
            Using tm = responder_dialogos(wl_mensagens, Sub(f)
                                                            If TypeOf f Is frmProvisoesLancar Then
                                                                ' Run by the dialog's own loop, so the timer answers the dialogs it opens.
                                                                f.BeginInvoke(New Action(Sub()
                                                                                             With CType(f, frmProvisoesLancar)
                                                                                                 ' Value 300 is split into instalments, then the
                                                                                                 ' first save without a cost centre gives the
                                                                                                 ' message, and the second save, with centre and
                                                                                                 ' subgroup chosen, goes through.
                                                                                                 .CalcEdit3.Value = 300
                                                                                                 clicar(f, .navParcelar)
                                                                                                 clicar(f, .navSalvar)
                                                                                                 .lookCentroCusto.EditValue = wn_ccusto
                                                                                                 .lookSubgrupo.EditValue = wn_subgrupo
                                                                                                 clicar(f, .navSalvar)
                                                                                             End With
                                                                                         End Sub))
                                                            ElseIf TypeOf f Is frmProvisoesLancarParcelamento Then
                                                                CType(f, frmProvisoesLancarParcelamento).cmdConfirma.PerformClick()
                                                            End If
                                                        End Sub)
                frm.Show()
                frm.cmdNovoLancamento.PerformClick()
            End Using
            ' These checks run after the timer has stopped but while the provisions screen is
            ' still open.
            Assert.Equal({"Selecione o CENTRO DE CUSTO."}, wl_mensagens)
            ' tabelas_contas_pagar makes a new cost centre on each call, so only this test's
            ' provision matches the filter.
            Dim linhas = frm.tbCPNota.Select("cod_ccusto=" & wn_ccusto)
            Assert.Single(linhas)
            Assert.Equal("SUB CP", linhas(0)("subgrupo_descricao"))
            Assert.Equal(300D, CDec(linhas(0)("vlliquido")))
        End Using
    End Sub

    ' A contract of a new customer at the store (an inactive one, so other screens' store lists stay as they are) issued today with one instalment of 100 due today, paid (status 3) or open.
    Private Sub contrato_com_parcela(wn_loja As Integer, wl_paga As Boolean)
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        Dim wn_cliente As Integer = inserir("insert into clientes (nome) values ('CLIENTE CREDIARIO')", "clientes")
        ' The contract number takes the time, so contracts from different runs differ; one
        ' instalment, with purchase value and total of 100 and no down payment.
        Dim wn_contrato As Integer = inserir("insert into cred_contrato (codcli, codloja, codplano, codstatus, dtemissao, ncontrato, qtdparcelas, tipoacordo, vlcompra, vlentrada, vltotal) values (" & wn_cliente & ", " & wn_loja & ", 1, 1, " & wc_hoje & ", 'R" & unico() & "', 1, 0, 100, 0, 100)", "cred_contrato")
        ' A paid instalment gets status 3, payment today and 100 paid; an open one gets status 1,
        ' a null payment date and 0 paid.
        consulta("insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, dtpagamento, nparcela, valor, vlpago) values (" & wn_contrato & ", " & If(wl_paga, "3, '1/1', " & wc_hoje & ", " & wc_hoje & ", 1, 100, 100)", "1, '1/1', " & wc_hoje & ", null, 1, 100, 0)"))
    End Sub

    <Fact>
    Public Sub Resumo_mensal_do_crediario_soma_os_valores_do_mes()
        ' The last seven digits of the time make the store's name distinct; ativo is 0, so it
        ' stays out of the active stores.
        Dim wn_loja As Integer = inserir("insert into loja (fantasia, ativo) values ('CRED " & Right(unico(), 7) & "', 0)", "loja")
        contrato_com_parcela(wn_loja, True)
        contrato_com_parcela(wn_loja, True)
        Dim wl_mensagens As New List(Of String)
        Using tm = responder_dialogos(wl_mensagens)
            Using frm As New frmCredResumoMensal
                frm.Show()
                Assert.True(frm.SimpleButton5.Visible)
                frm.optLoja.EditValue = 1
                frm.cmbLoja.EditValue = wn_loja
                frm.SimpleButton5.PerformClick()
                Assert.Empty(wl_mensagens)
                ' Two paid contracts of 100 give 200 both paid and in total.
                With frm.DsCrediarioConsulta.resumo_mensal.Rows(0)
                    Assert.Equal(200D, CDec(.Item("pago")))
                    Assert.Equal(200D, CDec(.Item("total")))
                End With
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Posicao_geral_por_loja_soma_contratos_e_parcelas()
        Dim wn_loja As Integer = inserir("insert into loja (fantasia, ativo) values ('CRED " & Right(unico(), 7) & "', 0)", "loja")
        contrato_com_parcela(wn_loja, True)
        contrato_com_parcela(wn_loja, False)
        Dim wl_mensagens As New List(Of String)
        Using tm = responder_dialogos(wl_mensagens)
            Using frm As New frmCredGeralLoja
                frm.Show()
                ' Due dates from today to today take in both instalments.
                frm.dtVence1.DateTime = Today
                frm.dtVence2.DateTime = Today
                frm.SimpleButton5.PerformClick()
                Assert.Empty(wl_mensagens)
                Dim linhas = frm.DsCrediarioConsulta.geral_crediarioloja.Select("codloja=" & wn_loja)
                Assert.Single(linhas)
                ' Two contracts, 100 + 100 due today gives 200, and only the paid one adds to the
                ' paid total, 100.
                Assert.Equal(2, CInt(linhas(0)("qtdcontratos")))
                Assert.Equal(200D, CDec(linhas(0)("vlparcvenc")))
                Assert.Equal(100D, CDec(linhas(0)("vlparcvencpaga")))
            End Using
        End Using
    End Sub

End Class
