' A new run folder and a new database: the folders the start makes, column defaults, and the customers'
' lookup tables in the generic register, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Drives the application through its main window's ribbon with pela_ribbon, whose callback
''' receives the forms that open; each branch fills one form and clicks on, and the results are read
''' back from the forms' DataTables or from the database through consulta. Most tests build their
''' own rows with a time-stamped name or a fresh cpf(), so repeated runs on the same database do not
''' collide, while some change shared rows (store 1, cred_parametros) or shared values such as
''' stPagarNota.codigofornecedor and stFormulario.codigo. Messages the screens show gather in
''' wl_mensagens and are asserted, so an unexpected message fails a test. The folder test changes
''' the working directory and must restore it, since later steps resolve relative paths from it.
''' </summary>
Public Class BancoNovoPastaClientesTests
    Inherits TesteRibbon

    ' A folder: the start, in a new run folder, makes XML (where layouts go); there Operações de Venda and the crediário
    ' customers save and delete their layouts.
    <Fact>
    Public Sub Pasta_nova_salva_e_exclui_layouts()
        ' Kept so the Finally can put the working directory back; the layout checks and the start
        ' use the current directory, and leaving it on the temp folder would move later tests'
        ' relative paths.
        Dim wc_antes As String = CurDir()
        ' The name runs from the hour down to the millisecond, e.g. 14:05:09.123 gives
        ' "ln140509123", so two runs a moment apart get separate folders.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "ln" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        ' The start and the layout screens work relative to the current directory, which is why
        ' the file checks below can look under wc_pasta.
        ChDir(wc_pasta)
        Try
            ' With no parametros.xml the start opens the connection window; closed, the start ends.
            Using tm As New Timer With {.Interval = 100}
                ' A Windows Forms timer ticks on the UI thread while the start's window is up and
                ' closes every open ObraTo.frmInicial; without it Inicio.Main would wait on that
                ' window and the test would hang.
                AddHandler tm.Tick, Sub() Application.OpenForms.OfType(Of ObraTo.frmInicial).ToList().ForEach(Sub(f) f.Close())
                tm.Start()
                ' Returns once the window is closed; leaving the Using then disposes the timer, so
                ' it stops closing forms during the ribbon steps.
                Inicio.Main()
            End Using
            ' Collects one "True;" or "False;" per screen, in ribbon order, for the single
            ' assertion below.
            Dim wc_existe As String = ""
            pela_ribbon("BarButtonItem51", Sub(f)
                                               If TypeOf f Is frmOperacoesVenda Then
                                                   CType(f, frmOperacoesVenda).cmdSalvarLayout.PerformClick()
                                                   ' Checked after the save and before the delete;
                                                   ' concatenating a Boolean with a String gives "True"
                                                   ' or "False".
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmOperacoesVenda.xml")) & ";"
                                                   CType(f, frmOperacoesVenda).cmdExcluirLayout.PerformClick()
                                               End If
                                           End Sub)
            ' The second screen repeats the save, check and delete with its own layout file name.
            pela_ribbon("BarButtonItem45", Sub(f)
                                               If TypeOf f Is frmClientesCrediario Then
                                                   CType(f, frmClientesCrediario).BarButtonItem19.PerformClick()
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmClientesCrediario.xml")) & ";"
                                                   CType(f, frmClientesCrediario).BarButtonItem20.PerformClick()
                                               End If
                                           End Sub)
            ' Both files must have existed between their save and their delete.
            Assert.Equal("True;True;", wc_existe)
            ' The order is save then delete for Operações de Venda, then the same for the
            ' crediário customers; any other message shown in between breaks the joined text.
            Assert.Equal("Layout salvo com sucesso.;Layout excluído com sucesso.;Layout salvo com sucesso.;Layout excluído com sucesso.", String.Join(";", wl_mensagens))
            ' After both deletes the XML folder must be empty; GetFiles also throws if the folder
            ' was never made.
            Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(wc_pasta, "XML")))
        Finally
            ' Restores the directory even when an assertion above fails.
            ChDir(wc_antes)
        End Try
    End Sub

    ' Defaults: a bill launched in Central de Lançamentos is marked Conferido Retaguarda once listed again, and a new
    ' cash movement type is listed and switched off in its Status screen.
    <Fact>
    Public Sub Conta_nova_conferida_e_tipo_de_movimento_novo_desativado()
        ' Store 1 is switched on; the cost centre inserted below belongs to it (cod_loja 1).
        consulta("update loja set ativo=1 where codigo=1")
        ' The new group's ordem is one past the highest, e.g. orders 1 to 5 give 6; isnull makes
        ' an empty table give 1.
        consulta("insert into cp_grupo (descricao, ativo, ordem) values ('GRUPO CONFERE', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
        ' The subgroup hangs under the group just inserted, taken as the highest codigo.
        consulta("insert into cp_subgrupo (descricao, cod_grupo, ativo, incidencia, iddre) values ('SUB CONFERE', (select max(codigo) from cp_grupo), 1, 0, 0)")
        consulta("insert into cp_ccusto (descricao, ativo, cod_loja) values ('CC CONFERE', 1, 1)")
        consulta("insert into fornecedor (fantasia, razao) values ('FORN CONFERE', 'FORN CONFERE')")
        ' The supplier is put into stPagarNota before the ribbon opens the bill screens, so the
        ' launch picks it up from there rather than from a field.
        stPagarNota.codigofornecedor = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
        ' The bill number is unique to the millisecond and is the key used to find the saved bill
        ' afterwards.
        Dim wc_nota As String = "C" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                CType(f, frmNotas).cmdNovo1.PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancar Then
                                                With CType(f, frmNotasLancar)
                                                    .TextEdit1.Text = wc_nota
                                                    .LookUpEdit1.EditValue = consulta("select max(codigo) as c from cp_ccusto").Rows(0)("c")
                                                    .SearchLookUpEdit1.EditValue = consulta("select max(codigo) as c from cp_subgrupo").Rows(0)("c")
                                                    .CalcEdit1.Value = 80
                                                    .CalcEdit3.Value = 80
                                                    ' The installment form opens from here and is
                                                    ' handled by the next branch before the bill is
                                                    ' saved.
                                                    clicar(f, .navIncluirParcelas)
                                                    clicar(f, .navSalvar)
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancarParcelamento Then
                                                With CType(f, frmNotasLancarParcelamento)
                                                    ' One installment, with LookUpEdit1 set to 1.
                                                    .SpinEdit1.Value = 1
                                                    .LookUpEdit1.EditValue = 1
                                                    .cmdConfirma.PerformClick()
                                                End With
                                            End If
                                        End Sub)
        ' Rows(0) throws if the bill was not saved, so the test stops here rather than at the
        ' status check.
        Dim wn_nota As Integer = consulta("select codigo from cp_nota where nota='" & wc_nota & "'").Rows(0)("codigo")
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                Dim frm = CType(f, frmNotas)
                                                ' Filtering by the bill's launch number leaves only
                                                ' this bill, so SelectAll marks just it for
                                                ' Conferido Retaguarda.
                                                frm.txtLancamento.Text = wn_nota.ToString
                                                frm.SimpleButton2.PerformClick()
                                                frm.GridView1.SelectAll()
                                                frm.cmdConferidoRetaguarda.PerformClick()
                                            End If
                                        End Sub)
        ' The check status becomes 1 once the bill has been confirmed.
        Assert.Equal(1, CInt(consulta("select cod_statusconferencia from cp_nota where codigo=" & wn_nota).Rows(0)(0)))

        ' Only down to the second: two runs in the same second would reuse the description, and
        ' the Select below takes the first match.
        Dim wc_mov As String = "SANGRIA " & Format(Now, "HHmmss")
        pela_ribbon("BarButtonItem50", Sub(f)
                                           If TypeOf f Is frmVendaMovimento Then
                                               Dim frm = CType(f, frmVendaMovimento)
                                               clicar(frm, frm.navNovoTipo)
                                               ' Runs after navNovoTipo returns, when the
                                               ' maintenance branch has already saved; the table
                                               ' index is mapped to a grid row handle so navStatus
                                               ' acts on the new type, and (0) throws if the type
                                               ' is not listed.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbvenda_movimento.Rows.IndexOf(frm.tbvenda_movimento.Select("descricao='" & wc_mov & "'")(0)))
                                               clicar(frm, frm.navStatus)
                                           ElseIf TypeOf f Is frmVendaMovimentoManutencao Then
                                               Dim frm = CType(f, frmVendaMovimentoManutencao)
                                               frm.txtDescricao.Text = wc_mov
                                               frm.LookUpEdit2.EditValue = 4
                                               frm.cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmVendaMovimentoStatus Then
                                               ' False in the status form is what switches the type
                                               ' off.
                                               CType(f, frmVendaMovimentoStatus).RadioGroup1.EditValue = False
                                               CType(f, frmVendaMovimentoStatus).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' Success notices from the bill and movement screens are allowed; any other message fails
        ' the test.
        Assert.Equal("", String.Join(";", wl_mensagens.Where(Function(m) Not m.Contains("sucesso"))))
        ' The new type is still in the table but with ativo false.
        Assert.False(CBool(consulta("select ativo from venda_movimento where descricao='" & wc_mov & "'").Rows(0)(0)))
    End Sub

    ' A default: a customer saved in Clientes shows its registration date there and counts as new in
    ' Efetividade do Cashback for a sale of the same day (the sale as the store's point of sale writes it).
    <Fact>
    Public Sub Cliente_novo_tem_data_de_cadastro_e_conta_como_novo()
        ' A fresh CPF per run, so the customer search below finds only this customer.
        Dim wc_cpf As String = cpf()
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                clicar(f, CType(f, frmClientesCadastro).navIncluir)
                                            ElseIf TypeOf f Is frmCadastroCliente Then
                                                Dim frm = CType(f, frmCadastroCliente)
                                                frm.txtCPF.Text = wc_cpf
                                                frm.cmdAvancar.PerformClick()
                                                frm.txtNome.Text = "CLIENTE NOVO " & wc_cpf
                                                ' Pumps queued window messages so events raised by
                                                ' the typed fields are handled before navSalvar.
                                                Application.DoEvents()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        Dim wo_data As Object = Nothing
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                Dim frm = CType(f, frmClientesCadastro)
                                                frm.txtCPF.Text = wc_cpf
                                                ' Searches by CPF; Rows(0) is then this customer's
                                                ' row.
                                                frm.SimpleButton1.PerformClick()
                                                wo_data = frm.tbClientes.Rows(0)("datacadastroincial")
                                            End If
                                        End Sub)
        ' On failure the collected messages show why the customer row was not read.
        Assert.True(wo_data IsNot Nothing, String.Join(";", wl_mensagens))
        ' Only the date part is compared, so the time stored with it does not matter.
        Assert.Equal(Today, CDate(wo_data).Date)

        Dim wn_cliente As Integer = consulta("select codigo from clientes where cpf='" & wc_cpf & "'").Rows(0)("codigo")
        ' A store of its own, named from the last eight characters of
        ' RotinasNFE.retorna_so_numeros on the CPF, keeps this test's counts apart from other
        ' stores.
        consulta("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values ('LJ" & Right(RotinasNFE.retorna_so_numeros(wc_cpf), 8) & "', 'LOJA', 1, 1, 0)")
        Dim wn_loja As Integer = consulta("select max(codigo) as c from loja").Rows(0)("c")
        ' The sale is dated today, the same day as the registration, written as yyyy-MM-dd.
        consulta("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, codcliente) values (" & wn_loja & ", 1, 1, '" & Format(Today, "yyyy-MM-dd") & "', '10:00', 'CAIXA01', 100, 0, " & wn_cliente & ")")
        ' Starts at -1 so a callback that never ran cannot pass as a count.
        Dim wn_novos As Integer = -1
        pela_ribbon("BarButtonItem60", Sub(f)
                                           If TypeOf f Is frmCB_EfetividadeCashback Then
                                               Dim frm = CType(f, frmCB_EfetividadeCashback)
                                               frm.SimpleButton5.PerformClick()
                                               ' Select(...)(0) throws if the report has no row for
                                               ' the new store.
                                               wn_novos = frm.tbCadastro.Select("cod_loja=" & wn_loja)(0)("qtdnovo")
                                           End If
                                       End Sub)
        Assert.Equal(1, wn_novos)
    End Sub

    ' A register: the customers' tables open in the generic register from Cadastros; a credit customer is saved with
    ' the sex and civil status made there while Parâmetros de Crédito asks for them (type 2), and the customer profile
    ' finds it by that sex and, once its group is chosen, by that group.
    <Fact>
    Public Sub Tabelas_de_clientes_no_cadastro_padrao()
        Dim wc_sufixo As String = Format(Now, "HHmmssfff")
        Dim wn_codigos As New List(Of Integer)
        ' The order matters: wn_codigos(0), (1) and (2) are used below as sex, civil status and
        ' group, matching the tables listed in the assertion.
        For Each wc_item In {"BarButtonItem322", "BarButtonItem323", "BarButtonItem325"}
            pela_ribbon(wc_item, Sub(f)
                                     If TypeOf f Is frmCadastroPadrao Then
                                         clicar(f, CType(f, frmCadastroPadrao).navIncluir)
                                     ElseIf TypeOf f Is frmCadastroPadraoManutencao Then
                                         CType(f, frmCadastroPadraoManutencao).txtDescricao.Text = "ITEM " & wc_sufixo
                                         CType(f, frmCadastroPadraoManutencao).cmdConfirma.PerformClick()
                                     End If
                                 End Sub)
            ' Read after each save; the assertion below shows it then holds the code of the item
            ' just saved.
            wn_codigos.Add(stFormulario.codigo)
        Next
        ' Compares the codes in order against a_sexo, clientes_ecivil and clientes_grupo1.
        Assert.Equal({"a_sexo", "clientes_ecivil", "clientes_grupo1"}.Select(Function(t) CInt(consulta("select codigo from " & t & " where descricao='ITEM " & wc_sufixo & "'").Rows(0)(0))), wn_codigos)

        ' The other credit tests run without required fields: the parameter goes back once the customer is saved.
        Dim wo_tipoanalise As Object = consulta("select tipoanalisecliente from cred_parametros").Rows(0)(0)
        ' Type 2 makes the credit screen ask for sex and civil status.
        pela_ribbon("BarButtonItem112", Sub(f)
                                            If TypeOf f Is frmCredParametros Then
                                                escolher(CType(f, frmCredParametros).optConsisteCampos, 2)
                                                clicar(f, CType(f, frmCredParametros).navSalvar)
                                            End If
                                        End Sub)
        consulta("update loja set deposito=1 where codigo=1")
        Dim wc_cpf As String = cpf()
        pela_ribbon("BarButtonItem45", Sub(f)
                                           ' Select Case True runs the first Case whose TypeOf
                                           ' test holds for the form.
                                           Select Case True
                                               Case TypeOf f Is frmClientesCrediario
                                                   CType(f, frmClientesCrediario).cmdIncluir.PerformClick()
                                               Case TypeOf f Is frmCPFClienteCrediario
                                                   CType(f, frmCPFClienteCrediario).txtCPF.Text = wc_cpf
                                                   CType(f, frmCPFClienteCrediario).SimpleButton1.PerformClick()
                                               Case TypeOf f Is frmFichaClienteCrediario
                                                   Dim frm = CType(f, frmFichaClienteCrediario)
                                                   ' The customer's fields are written straight into
                                                   ' the dataset's row rather than through the
                                                   ' controls.
                                                   With frm.dsTabelas.Tables("clientes").Rows(0)
                                                       .Item("nome") = "CLIENTE " & wc_cpf : .Item("rg_numero") = "1234567" : .Item("nascimento") = New Date(1990, 5, 4)
                                                       .Item("cep") = "01310-100" : .Item("tipologradouro") = "AV" : .Item("logradouro") = "PAULISTA" : .Item("numero") = "1000"
                                                       .Item("bairro") = "BELA VISTA" : .Item("cidade") = "SAO PAULO" : .Item("estado") = "SP" : .Item("fonecelular") = "(11)98765-4321"
                                                   End With
                                                   ' Sex and civil status are the items made in the
                                                   ' generic register above.
                                                   escolher(frm.LookUpEdit8, wn_codigos(0))
                                                   escolher(frm.LookUpEdit6, wn_codigos(1))
                                                   clicar(frm, frm.navSalvar)
                                           End Select
                                       End Sub)
        ' Puts back the saved value, writing SQL null when it was DBNull; it runs before the
        ' assertion so a failed check still restores it.
        consulta("update cred_parametros set tipoanalisecliente=" & If(IsDBNull(wo_tipoanalise), "null", wo_tipoanalise))
        ' Matches on CPF, sex and civil status together, so exactly one row proves both were
        ' saved.
        Assert.True(consulta("select codigo from clientes where cpf='" & wc_cpf & "' and codsexo=" & wn_codigos(0) & " and codecivil=" & wn_codigos(1)).Rows.Count = 1, String.Join(";", wl_mensagens))

        Dim wc_achados As String = ""
        pela_ribbon("BarButtonItem221", Sub(f)
                                            If TypeOf f Is frmClientesPerfil Then
                                                Dim frm = CType(f, frmClientesPerfil)
                                                ' Search by sex; the sex item is new, so only this
                                                ' test's customer can match.
                                                frm.rSexo.Checked = True
                                                frm.cSexo.EditValue = wn_codigos(0)
                                                frm.SimpleButton1.PerformClick()
                                                ' Adds the CPFs found, joined with commas, then a
                                                ' semicolon.
                                                wc_achados &= String.Join(",", frm.tbClientes.Rows.Cast(Of DataRow).Select(Function(r) r("cpf"))) & ";"
                                                ' Opens frmCadastroCliente for the found customer;
                                                ' the ElseIf branch sets group 1 and saves before
                                                ' this continues to the group search.
                                                clicar(frm, frm.navAlterar)
                                                frm.rSexo.Checked = False
                                                frm.rGrupo1.Checked = True
                                                frm.cGrupo1.EditValue = wn_codigos(2)
                                                frm.SimpleButton1.PerformClick()
                                                wc_achados &= String.Join(",", frm.tbClientes.Rows.Cast(Of DataRow).Select(Function(r) r("cpf")))
                                            ElseIf TypeOf f Is frmCadastroCliente Then
                                                Dim frm = CType(f, frmCadastroCliente)
                                                frm.cmbGrupo1.EditValue = wn_codigos(2)
                                                Application.DoEvents()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        ' Both searches must return just this customer, giving "cpf;cpf".
        Assert.True(wc_cpf & ";" & wc_cpf = wc_achados, wc_achados & " " & String.Join(";", wl_mensagens))
    End Sub

    ' A store of its own with one sale on wd_dia for each customer (registered that day by wo_usuario, Nothing for none).
    Private Function loja_com_vendas(wd_dia As Date, ParamArray wo_usuarios() As Object) As Integer
        ' The stamp runs to hundredths of a second and names both the store and its customers.
        Dim wc As String = Format(Now, "HHmmssff")
        ' novo's result is used as the new store's codigo.
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "EF " & wc)
        ' One customer and one sale per argument, e.g. (wd_dia, 1, Nothing) gives two customers,
        ' one registered by user 1 and one by none.
        For Each wo As Object In wo_usuarios
            ' If(wo, DBNull.Value) turns Nothing into a database null; every customer registers on
            ' wd_dia, the day of its sale.
            Dim wn_cliente As Integer = novo("insert into clientes (nome, cod_usuariocadastro, datacadastroincial) values (@p0, @p1, @p2)", "clientes", "CLIENTE EF " & wc, If(wo, DBNull.Value), wd_dia)
            ' Each sale is 200, on the same day, at this store.
            sql("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, codcliente) values (@p0, 1, 1, @p1, '10:00', 'CAIXA01', 200, 0, @p2)", wn_loja, wd_dia, wn_cliente)
        Next
        Return wn_loja
    End Function

    ' Efetividade do Cadastro › Detalhar Usuário: a new customer whom no user registered (as the point of sale may leave
    ' one) is counted without link, and the user's new customer still shows.
    <Fact>
    Public Sub Efetividade_por_usuario_com_cliente_sem_usuario_de_cadastro()
        ' A fixed day, used for both the data and the report's range.
        Dim wd_dia As New Date(2036, 5, 14)
        Dim wn_loja As Integer = loja_com_vendas(wd_dia, 1, Nothing)
        Dim tb As DataTable = Nothing
        pela_ribbon("BarButtonItem48", Sub(f)
                                           If TypeOf f Is frmClientesEfetividadeCadastro Then
                                               Dim frm = CType(f, frmClientesEfetividadeCadastro)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(frm.tbCadastro.Rows.IndexOf(frm.tbCadastro.Select("cod_loja=" & wn_loja)(0)))
                                               ' Opens the per-user detail for the focused store.
                                               nav(frm, "navDetalharUsuario")
                                           ElseIf TypeOf f Is frmClientesEfetividadeUsuario Then
                                               ' The detail's table is private, so it is read
                                               ' through reflection.
                                               tb = GetType(frmClientesEfetividadeUsuario).GetField("tbCadastro", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' User 1's customer counts as new and not as without link.
        Assert.Equal("1 0", tb.Select("cod_usuariocadastro=1")(0)("qtdnovo") & " " & tb.Select("cod_usuariocadastro=1")(0)("qtdsemvinculo"))
        ' The customer with no user counts only as without link.
        Assert.Equal("0 1", tb.Select("cod_usuariocadastro is null")(0)("qtdnovo") & " " & tb.Select("cod_usuariocadastro is null")(0)("qtdsemvinculo"))
    End Sub

    ' Efetividade do Cashback: the store's cashback is the cashback issued (10 + 20 on sales of 200 and 300), its average
    ' 15, and 30 over the store's sales of 200 gives 15 %.
    <Fact>
    Public Sub Efetividade_do_cashback_mostra_o_cashback_emitido()
        Dim wd_dia As New Date(2036, 5, 15)
        ' One customer and one sale of 200 at a new store.
        Dim wn_loja As Integer = loja_com_vendas(wd_dia, 1)
        ' Two cashbacks issued: 10 on a sale of 200 and 20 on a sale of 300.
        For Each wn() As Decimal In {New Decimal() {10, 200}, New Decimal() {20, 300}}
            sql("insert into cb_cabec (cod_cliente, cod_lojacb, cod_status, cod_tipo, dtemissao, dtefetiva, dtvalidade, vlemissao, vlvenda) values (1, @p0, 3, 1, @p1, @p1, @p1, @p2, @p3)", wn_loja, wd_dia, wn(0), wn(1))
        Next
        Dim wn_valores() As Decimal = Nothing
        pela_ribbon("BarButtonItem60", Sub(f)
                                           If TypeOf f Is frmCB_EfetividadeCashback Then
                                               Dim frm = CType(f, frmCB_EfetividadeCashback)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.SimpleButton5.PerformClick()
                                               With frm.tbCadastro.Select("cod_loja=" & wn_loja)(0)
                                                   wn_valores = {CDec(.Item("vlcashback")), CDec(.Item("tmediocash")), CDec(.Item("cash_venda"))}
                                               End With
                                           End If
                                       End Sub)
        ' 10 + 20 = 30 issued, 30 / 2 = 15 average, and 30 over the store's single sale of 200
        ' gives 15 %.
        Assert.Equal(New Decimal() {30, 15, 15}, wn_valores)
    End Sub

End Class
