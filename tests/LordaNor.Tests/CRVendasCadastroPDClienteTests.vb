' The store sales chart keeps its cents in the millions, a pay item with no idPD is deleted and a customer's
' incomplete day/month is refused.
Imports System.Windows.Forms
Imports LordaNor

Public Class CRVendasCadastroPDClienteTests
    Inherits TesteRibbon

    ' Gráficos de Vendas/Estoque Loja: a store's one sale of 1.234.567,89 on a day of its own shows to the cent.
    <Fact>
    Public Sub Grafico_da_loja_mostra_os_centavos_de_milhoes()
        ' The time down to hundredths of a second goes into the store's name, so each run inserts
        ' a store of its own.
        Dim wc As String = Format(Now, "HHmmssff")
        ' The start and end dates are both set to this one day below, so the chart's period covers
        ' only it.
        Dim wd_dia As New Date(2036, 2, 11)
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "GRF " & wc)
        ' Each lookup key takes the lowest existing code, so a brand, category, group and gender
        ' must already exist; with an empty table min() gives NULL.
        Dim wn_modelo As Integer = novo("insert into modelo (descricao, cod_marca, cod_categoria, cod_grupo, cod_genero) values (@p0, (select min(codigo) from marca), (select min(codigo) from categoria), (select min(codigo) from grupo), (select min(codigo) from genero))", "modelo", "MODELO GRAF " & wc)
        Dim wn_cor As Integer = novo("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precovenda, precocusto) values (@p0, (select min(codigo) from cor), 'PRETO', 100, 40)", "modelo_cor", wn_modelo)
        Dim wn_produto As Integer = novo("insert into produto (cod_modelocor, cod_tamanho) values (@p0, (select min(codigo) from tamanho))", "produto", wn_cor)
        ' The header's net value equals the item's price, so both labels should show the same
        ' amount, 1.234.567,89 in pt-BR formatting.
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto) values (@p0, 1, 1, @p1, '10:00', 'CAIXA01', 1234567.89, 0)", "venda_cabec", wn_loja, wd_dia)
        sql("insert into venda_item (cod_venda, cod_produto, qtde, precopadrao, precoliquido, precocusto, desconto_v) values (@p0, @p1, 1, 1234567.89, 1234567.89, 40, 0)", wn_venda, wn_produto)
        Dim wc_vendas As String = ""
        ' The callback gets each form the ribbon item opens and acts only on the sales/stock chart
        ' screen.
        pela_ribbon("BarButtonItem166", Sub(f)
                                            If TypeOf f Is frmCR_VendasEstoque_Loja Then
                                                Dim frm = CType(f, frmCR_VendasEstoque_Loja)
                                                frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                                frm.LookUpEdit5.EditValue = wn_loja
                                                frm.SimpleButton2.PerformClick()
                                                ' The two labels are joined with a space into the
                                                ' string the assert compares, so both must keep the
                                                ' cents of the millions value.
                                                wc_vendas = frm.lblVendasGeral6.Text & " " & frm.lblVendasLoja.Text
                                            End If
                                        End Sub)
        ' Any message shown during the run fails the test, with all messages joined by ";" as the
        ' failure text.
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("1.234.567,89 1.234.567,89", wc_vendas)
    End Sub

    ' Proventos e Descontos › Excluir: a pay item whose idPD is empty (NULL), beside another, is deleted after the confirmation.
    <Fact>
    Public Sub Verba_sem_idpd_e_excluida()
        Dim wc_verba As String = "VERBA SEM ID " & Format(Now, "HHmmssfff")
        ' One row has a NULL idpd and its neighbour an empty idpd, so the grid holds more than the
        ' target row when the delete runs.
        sql("insert into func_pd (descricao, pd, cod_tipopd, idpd) values (@p0, 'P', 1, NULL), (@p1, 'P', 1, '')", wc_verba, wc_verba & " OUTRA")
        pela_ribbon("BarButtonItem209", Sub(f)
                                            If TypeOf f Is frmCadastroPD Then
                                                Dim frm = CType(f, frmCadastroPD)
                                                ' The row is found in the bound table by its
                                                ' description, and its table index is turned into a
                                                ' grid row handle before focusing; Select(...)(0)
                                                ' throws if the row was not loaded.
                                                frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbPD.Rows.IndexOf(frm.tbPD.Select("descricao='" & wc_verba & "'")(0)))
                                                clicar(frm, frm.navExcluir)
                                            End If
                                        End Sub)
        ' Messages such as the confirmation text are allowed, but none may mention an exception.
        Assert.True(wl_mensagens.All(Function(m) Not m.Contains("Exception")), String.Join(";", wl_mensagens))
        ' Only the exact description is counted, so the " OUTRA" row is left out; zero means the
        ' NULL-idpd row was deleted.
        Assert.Equal(0, CInt(sql("select count(*) from func_pd where descricao=@p0", wc_verba)))
    End Sub

    ' Clientes › Incluir: a day/month left incomplete ("05/") is refused with the screen's message and nothing is saved.
    <Fact>
    Public Sub Cliente_com_dia_mes_incompleto_e_recusado()
        ' The same CPF fills the form and then finds any saved customer in the check at the end.
        Dim wc_cpf As String = cpf()
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                ' The list screen's Incluir link opens the entry
                                                ' screen, which the same callback then handles in
                                                ' the ElseIf branch.
                                                clicar(f, CType(f, frmClientesCadastro).navIncluir)
                                            ElseIf TypeOf f Is frmCadastroCliente Then
                                                Dim frm = CType(f, frmCadastroCliente)
                                                frm.txtCPF.Text = wc_cpf
                                                frm.cmdAvancar.PerformClick()
                                                frm.txtNome.Text = "CLIENTE DIA MES " & wc_cpf
                                                ' "05/" has a day and no month.
                                                frm.txtDiaMes.Text = "05/"
                                                ' Queued window messages run here, so the edit's new
                                                ' text is processed before the save click.
                                                Application.DoEvents()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        ' The exact refusal text must be among the messages, and no message may mention an
        ' exception.
        Assert.True(wl_mensagens.Contains("Dia/mês de aniversário do cliente inválido.") AndAlso wl_mensagens.All(Function(m) Not m.Contains("Exception")), String.Join(";", wl_mensagens))
        ' Zero customers with this CPF shows the refusal saved nothing.
        Assert.Equal(0, CInt(sql("select count(*) from clientes where cpf=@p0", wc_cpf)))
    End Sub

End Class
