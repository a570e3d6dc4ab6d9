' Jobs reached each from its ribbon item: supplier contacts, printouts, gift picker,
' provisions, employees, score bands, screens opened twice and model photos.
Imports System.Windows.Forms
Imports LordaNor

Public Class FornecedorProvisaoFuncionarioFotoTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Returns the lowest codigo in the given table, first inserting a 'BASICO' row when the table
    ''' is empty, so the models below always have a group, gender, category, colour and size to
    ''' point at; the table must therefore have a descricao column.
    ''' </summary>
    Private Function primeiro(wc_tabela As String) As Object
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") = 0 Then consulta("insert into " & wc_tabela & " (descricao) values ('BASICO')")
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' A model of a new brand with one size in stock at store 1; returns the model's code.
    Private Function modelo_com_estoque(wc_marca As String, wn_qtde As Integer) As Integer
        ' Each call adds a brand whose unique description is the lookup key for the model insert
        ' on the next line.
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values ('MOD " & wc_marca & "', (select codigo from marca where descricao='" & wc_marca & "'), " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ", 1)")
        ' The model code is taken as the highest codigo, so this relies on the row just inserted
        ' being the newest one; the colour and product inserts below make the same assumption
        ' through max(codigo).
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", " & primeiro("cor") & ", 'PRETO', 40, 100)")
        consulta("insert into produto (cod_modelocor, cod_tamanho) values ((select max(codigo) from modelo_cor), " & primeiro("tamanho") & ")")
        ' The stock row ties the product and the model together at store 1 with the requested
        ' quantity, which is the figure the Faltas and gift tests read back.
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, (select max(codigo) from produto), " & wn_modelo & ", " & wn_qtde & ")")
        Return wn_modelo
    End Function

    ''' <summary>
    ''' Finds the open form whose title matches, returns the text of its first control and disposes
    ''' the form so later tests don't find it again; First throws if no form with that title is
    ''' open.
    ''' </summary>
    Private Function visualizacao(wc_titulo As String) As String
        Dim frm As Form = Application.OpenForms.Cast(Of Form).First(Function(f) f.Text = wc_titulo)
        Dim wc_texto As String = frm.Controls(0).Text
        frm.Dispose()
        Return wc_texto
    End Function

    ' A company supplier gets the CNPJ address form, and its phone and e-mail are entered through the row editors.
    <Fact>
    Public Sub Fornecedor_juridico_com_telefone_e_email()
        ' The time suffix makes the name unique per run, so the queries by fantasia below match
        ' only this run's supplier.
        Dim wc_nome As String = "FORN PJ " & Format(Now, "HHmmssfff")
        Dim wl_cnpj As Boolean
        ' The callback branches on the type of the form it is given, handling the list, the
        ' maintenance screen and each editor that screen opens.
        pela_ribbon("BarButtonItem211", Sub(f)
                                            If TypeOf f Is frmFornecedor Then
                                                botao(f, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmFornecedorManutencao Then
                                                Dim frm = CType(f, frmFornecedorManutencao)
                                                frm.txtFantasia.Text = wc_nome
                                                frm.txtRazao.Text = wc_nome
                                                ' The Jurídica value is looked up by its caption
                                                ' instead of a fixed index, so the test follows
                                                ' whatever value the radio group assigns to that
                                                ' option.
                                                frm.optPessoa.EditValue = frm.optPessoa.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem).First(Function(i) i.Description = "Jurídica").Value
                                                ' Address, phone and e-mail are added before
                                                ' Confirma so all three child rows exist when the
                                                ' supplier is saved.
                                                frm.cmdEndIncluir.PerformClick()
                                                frm.cmdFoneIncluir.PerformClick()
                                                frm.cmdEmailIncluir.PerformClick()
                                                frm.cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmEndereco Then
                                                Dim frm = CType(f, frmEndereco)
                                                ' Read before typing, so it records whether choosing
                                                ' Jurídica made the company section visible; the
                                                ' assertion after the run requires it.
                                                wl_cnpj = frm.fraJuridica.Visible
                                                frm.txtCNPJ.Text = "11.222.333/0001-81"
                                                frm.txtIE.Text = "ISENTO"
                                                frm.txtCEP.Text = "01310-100"
                                                frm.txtLogradouro.Text = "PAULISTA"
                                                frm.txtNumero.Text = "1000"
                                                frm.txtBairro.Text = "BELA VISTA"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmCrediarioFone Then
                                                CType(f, frmCrediarioFone).txtFone.Text = "1133334444"
                                                CType(f, frmCrediarioFone).cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmInternet Then
                                                CType(f, frmInternet).txtInternet.Text = "compras@fornecedor.com.br"
                                                CType(f, frmInternet).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' Any message shown during the run fails the test, with the messages joined by ';' in the
        ' failure text.
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.True(wl_cnpj)
        Dim wc_codigo As String = consulta("select codigo from fornecedor where fantasia='" & wc_nome & "'").Rows(0)("codigo").ToString
        ' The company choice must be stored as cod_pessoa 2.
        Assert.Equal("2", consulta("select cod_pessoa from fornecedor where codigo=" & wc_codigo).Rows(0)(0).ToString)
        Assert.Equal("11.222.333/0001-81", consulta("select cnpj from fornecedor_endereco where cod_fornecedor=" & wc_codigo).Rows(0)(0).ToString)
        Assert.Equal("1133334444", consulta("select telefone from fornecedor_fone where cod_fornecedor=" & wc_codigo).Rows(0)(0).ToString)
        Assert.Equal("compras@fornecedor.com.br", consulta("select internet from fornecedor_email where cod_fornecedor=" & wc_codigo).Rows(0)(0).ToString)
    End Sub

    ' The Faltas report lists the rows its screen fills (the order printout: PrecoRecebimentoTests).
    <Fact>
    Public Sub Relatorio_de_faltas_lista_suas_linhas()
        Dim wc_marca As String = "FALTA " & Format(Now, "HHmmssfff")
        ' Six units at store 1, so the Faltas preview has a known quantity to find.
        Dim wn_modelo As Integer = modelo_com_estoque(wc_marca, 6)
        ' Every store is switched on so that store 1's stock is taken into account.
        consulta("update loja set ativo=1")
        Dim wc_faltas As String = ""
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                CType(f, frmModelos).filtrar_codigo_produto(wn_modelo)
                                                ' By the time this click returns, the options screen
                                                ' handled in the next branch must have been
                                                ' confirmed and the preview opened, because its text
                                                ' is read on the following line.
                                                CType(f, frmModelos).cmdFaltas.PerformClick()
                                                wc_faltas = visualizacao("rptRelatorioFaltas")
                                            ElseIf TypeOf f Is frmProdutoFaltasOpcoes Then
                                                CType(f, frmProdutoFaltasOpcoes).optOrienta.EditValue = 2
                                                CType(f, frmProdutoFaltasOpcoes).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Contains("MOD " & wc_marca, wc_faltas)
        ' The quantity 6 must appear in two adjacent columns of the preview text, which uses ' | '
        ' between them.
        Assert.Contains("6 | 6", wc_faltas)
    End Sub

    ' The gift list's model picker shows the brand and model descriptions that its search returns.
    <Fact>
    Public Sub Escolha_de_modelos_do_brinde_mostra_as_descricoes()
        Dim wc_marca As String = "BRINDE " & Format(Now, "HHmmssfff")
        modelo_com_estoque(wc_marca, 2)
        ' The form is opened directly, not through the ribbon; the timer clicks OK on any message
        ' box every 200 ms so a modal message cannot stall the search.
        Using tm As New Timer With {.Interval = 200}, frm As New frmPR_ModelosEstoque
            AddHandler tm.Tick, Sub() Application.OpenForms.OfType(Of frmMensagem).ToList().ForEach(Sub(m) m.cmdOk.PerformClick())
            tm.Start()
            frm.Show()
            frm.optMarca.EditValue = 1
            frm.LookUpEdit1.EditValue = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
            frm.optLoja.EditValue = 2
            ' Runs the search; the first grid row must carry this run's brand and model
            ' descriptions, which depend on the model created above being found.
            frm.SimpleButton5.PerformClick()
            Assert.Equal(wc_marca, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao))
            Assert.Equal("MOD " & wc_marca, frm.GridView1.GetRowCellDisplayText(0, frm.coldescricao1))
        End Using
    End Sub

    ' A provision parcelled in three keeps its note, its first and last due dates and its debit type; its
    ' instalments add up to its value.
    <Theory>
    <InlineData(300)>
    <InlineData(100)>
    Public Sub Provisao_parcelada_guarda_observacao_e_vencimentos(wn_valor As Integer)
        Dim wc_obs As String = "PROV " & Format(Now, "HHmmssfff")
        ' Ensures a cost centre and a subgroup exist (the subgroup under the first cp_grupo),
        ' since the launch screen takes the lowest code of each.
        If consulta("select count(*) as n from cp_ccusto").Rows(0)("n") = 0 Then consulta("insert into cp_ccusto (descricao) values ('GERAL')")
        If consulta("select count(*) as n from cp_subgrupo").Rows(0)("n") = 0 Then consulta("insert into cp_subgrupo (descricao, cod_grupo) values ('GERAL', " & primeiro("cp_grupo") & ")")
        pela_ribbon("BarButtonItem77", Sub(f)
                                           If TypeOf f Is frmProvisoes Then
                                               CType(f, frmProvisoes).cmdNovoLancamento.PerformClick()
                                           ElseIf TypeOf f Is frmProvisoesLancar Then
                                               Dim frm = CType(f, frmProvisoesLancar)
                                               frm.txtObs.Text = wc_obs
                                               frm.CalcEdit3.Value = wn_valor
                                               frm.lookCentroCusto.EditValue = consulta("select min(codigo) as c from cp_ccusto").Rows(0)("c")
                                               frm.lookSubgrupo.EditValue = consulta("select min(codigo) as c from cp_subgrupo").Rows(0)("c")
                                               ' Parcelar is clicked before Salvar so the
                                               ' instalments exist when the provision is saved.
                                               clicar(frm, frm.navParcelar)
                                               clicar(frm, frm.navSalvar)
                                           ElseIf TypeOf f Is frmProvisoesLancarParcelamento Then
                                               Dim frm = CType(f, frmProvisoesLancarParcelamento)
                                               frm.DateEdit1.DateTime = New Date(2026, 3, 10)
                                               ' Three monthly instalments, so the last due date is
                                               ' two months after the first, as the assertions
                                               ' check.
                                               frm.SpinEdit1.Value = 3
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim r As DataRow = consulta("select * from cp_provisaocab where obs='" & wc_obs & "'").Rows(0)
        Assert.Equal(New Date(2026, 3, 10), CDate(r("dtprimeirovencimento")))
        Assert.Equal(New Date(2026, 5, 10), CDate(r("dtultimovencimento")))
        Assert.Equal("D", r("tipodc").ToString)
        ' With 300 each instalment can be 100, but 100 does not split evenly (33.33 three times is
        ' 99.99), so this case checks that the instalments still add up to exactly 100.
        Assert.Equal(CDec(wn_valor), CDec(consulta("select sum(vloriginal) as s from cp_provisaodet where cod_nota=" & r("codigo")).Rows(0)("s")))
    End Sub

    ' Two employees entered one after the other are saved and listed.
    <Fact>
    Public Sub Dois_funcionarios_incluidos_sao_listados()
        Dim wc_nome As String = "FUNC " & Format(Now, "HHmmssfff")
        ' Called only so that at least one work schedule exists for the employee form.
        primeiro("func_horario")
        consulta("insert into func_funcao (descricao, vendedor) values ('" & wc_nome & "', 0)")
        Dim wn_funcao As Integer = consulta("select codigo from func_funcao where descricao='" & wc_nome & "'").Rows(0)("codigo")
        ' Counts the employee forms opened, giving the two employees the suffixes ' 1' and ' 2' so
        ' both match the name prefix.
        Dim wn_vez As Integer = 0
        Dim wn_listados As Integer
        pela_ribbon("BarButtonItem201", Sub(f)
                                            If TypeOf f Is frmCadastroFuncionarios Then
                                                Dim frm = CType(f, frmCadastroFuncionarios)
                                                frm.cmdIncluir.PerformClick()
                                                ' Each click opens an employee form, handled in the
                                                ' branch below; the list is counted only after both
                                                ' have been saved.
                                                frm.cmdIncluir.PerformClick()
                                                wn_listados = frm.tbFuncionarios.Select("nome like '" & wc_nome & "%'").Length
                                            ElseIf TypeOf f Is frmFichaFuncionario Then
                                                wn_vez += 1
                                                Dim frm = CType(f, frmFichaFuncionario)
                                                frm.TextEdit1.Text = wc_nome & " " & wn_vez
                                                ' Pushes the typed name into the bound data source
                                                ' at once, so the save reads it even without the
                                                ' editor losing focus.
                                                frm.TextEdit1.DataBindings(0).WriteValue()
                                                escolher(frm.LookUpEdit3, wn_funcao)
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(2, wn_listados)
        Assert.Equal(2, consulta("select count(*) as n from func_cadastro where nome like '" & wc_nome & "%'").Rows(0)("n"))
    End Sub

    ' A score band with a negative upper value is refused.
    <Fact>
    Public Sub Faixa_de_score_com_final_negativo_recusada()
        ' The count before the attempt is compared afterwards to show that nothing was written.
        Dim wn_antes As Integer = consulta("select count(*) as n from cred_faixascore").Rows(0)("n")
        pela_ribbon("BarButtonItem111", Sub(f)
                                            If TypeOf f Is frmCredFaixaScore Then
                                                clicar(f, CType(f, frmCredFaixaScore).navIncluir)
                                            ElseIf TypeOf f Is frmCredFaixaScoreManutencao Then
                                                CType(f, frmCredFaixaScoreManutencao).SpinEdit2.EditValue = -5
                                                CType(f, frmCredFaixaScoreManutencao).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' The refusal is detected through the exact message text, which must match the screen's
        ' wording character for character.
        Assert.Contains("Valoes não podem ser negativos.", wl_mensagens)
        Assert.Equal(wn_antes, consulta("select count(*) as n from cred_faixascore").Rows(0)("n"))
    End Sub

    ' Defeitos por Fornecedor and Vendas Diárias closed with the window's X open again.
    <Fact>
    Public Sub Telas_fechadas_no_X_abrem_de_novo()
        ' Both ribbon items go through the same open, close and reopen cycle, each with a fresh
        ' main window.
        For Each wc_item In {"BarButtonItem37", "BarButtonItem175"}
            Dim wl_abertas As New List(Of Form)
            Dim wl_erros As New List(Of String)
            ' Unhandled UI-thread exceptions are added to this item's error list so they fail the
            ' test instead of going unnoticed.
            AddHandler Application.ThreadException, Sub(s, e) wl_erros.Add(e.Exception.Message)
            Using tm As New Timer With {.Interval = 150}, frm As New frmInicial
                AddHandler tm.Tick, Sub()
                                        ' The timer dismisses message boxes and records their body
                                        ' as errors, and closes any other visible modal form
                                        ' except the waiting form and the main window, recording
                                        ' it, but only while no waiting form is open.
                                        For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                            If TypeOf f Is frmMensagem Then
                                                wl_erros.Add(wc_mensagem_corpo) : CType(f, frmMensagem).cmdOk.PerformClick()
                                            ElseIf f.Modal AndAlso f.Visible AndAlso Not TypeOf f Is frmAguardando AndAlso Not TypeOf f Is frmInicial AndAlso Not Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                                wl_abertas.Add(f) : f.Close()
                                            End If
                                        Next
                                    End Sub
                tm.Start()
                ' The ribbon item is read by reflection because the property is not public.
                Dim item = CType(GetType(frmInicial).GetProperty(wc_item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), DevExpress.XtraBars.BarItem)
                item.PerformClick()
                ' The second click must open the screen again after the timer closed the first one
                ' with the window's X, so each item should yield exactly two opened forms.
                item.PerformClick()
            End Using
            Assert.Equal("", String.Join(";", wl_erros))
            Assert.Equal(2, wl_abertas.Count)
            wl_abertas.ForEach(Sub(f) f.Dispose())
        Next
    End Sub

    ' A photo added to a model through Modelos e Fotos makes its "Tem Foto" SIM.
    <Fact>
    Public Sub Modelo_com_foto_incluida_tem_foto()
        Dim wc_marca As String = "FOTO " & Format(Now, "HHmmssfff")
        modelo_com_estoque(wc_marca, 1)
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        ' The digital folder and the photo are both placed in the temp directory, named after the
        ' brand without spaces.
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), wc_marca.Replace(" ", ""))
        IO.Directory.CreateDirectory(wc_pasta)
        Dim wc_foto As String = IO.Path.Combine(IO.Path.GetTempPath(), wc_marca.Replace(" ", "") & ".png")
        ' A 4x4 blank PNG is enough to serve as a model photo.
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(wc_foto, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim wc_temfoto As String = ""
        Try
            ' Points the digital folder at the new empty directory, so the test can count the
            ' files that end up there.
            pela_ribbon("BarButtonItem6", Sub(f)
                                              If TypeOf f Is frmPastaDigital Then
                                                  escolher(CType(f, frmPastaDigital).ButtonEdit1, wc_pasta)
                                                  CType(f, frmPastaDigital).cmdSalvar.PerformClick()
                                              End If
                                          End Sub)
            pela_ribbon("BarButtonItem215", Sub(f)
                                                If TypeOf f Is frmModelosFotos Then
                                                    Dim frm = CType(f, frmModelosFotos)
                                                    frm.LookUpEdit1.EditValue = wn_marca
                                                    ' The brand filter is searched once to load the
                                                    ' model row, then again after the photo is added so
                                                    ' temfoto is reread from the database.
                                                    frm.SimpleButton5.PerformClick()
                                                    frm.GridView1.FocusedRowHandle = 0
                                                    clicar(frm, frm.navFotos)
                                                    frm.SimpleButton5.PerformClick()
                                                    wc_temfoto = frm.GridView1.GetRowCellValue(0, "temfoto").ToString
                                                ElseIf TypeOf f Is frmDigitalFotos Then
                                                    CType(f, frmDigitalFotos).cmdIncluir.PerformClick()
                                                ElseIf f.GetType().Assembly Is GetType(Form).Assembly Then
                                                    abrir_arquivo(f, wc_foto)
                                                End If
                                            End Sub)
        Finally
            ' Removes pastadigital.xml from the current directory even when the steps above fail.
            IO.File.Delete(IO.Path.Combine(CurDir(), "pastadigital.xml"))
        End Try
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("SIM", wc_temfoto)
        ' Exactly one file must be in the digital folder after the photo is added.
        Assert.Equal(1, IO.Directory.GetFiles(wc_pasta).Length)
    End Sub

End Class
