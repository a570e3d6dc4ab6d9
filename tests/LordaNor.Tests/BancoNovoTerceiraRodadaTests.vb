' A new run folder and a new database (third round): the folders the start makes, column defaults, a column the
' customer save writes, and the customers' lookup tables in the generic register, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

Public Class BancoNovoTerceiraRodadaTests
    Inherits TesteRibbon

    ' A folder: the start, in a new run folder, makes XML (where layouts go); there Operações de Venda and the crediário
    ' customers save and delete their layouts.
    <Fact>
    Public Sub Pasta_nova_salva_e_exclui_layouts()
        Dim wc_antes As String = CurDir()
        Dim wc_pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "ln" & Format(Now, "HHmmssfff"))
        IO.Directory.CreateDirectory(wc_pasta)
        ChDir(wc_pasta)
        Try
            ' With no parametros.xml the start opens the connection window; closed, the start ends.
            Using tm As New Timer With {.Interval = 100}
                AddHandler tm.Tick, Sub() Application.OpenForms.OfType(Of ObraTo.frmInicial).ToList().ForEach(Sub(f) f.Close())
                tm.Start()
                Inicio.Main()
            End Using
            Dim wc_existe As String = ""
            pela_ribbon("BarButtonItem51", Sub(f)
                                               If TypeOf f Is frmOperacoesVenda Then
                                                   CType(f, frmOperacoesVenda).cmdSalvarLayout.PerformClick()
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmOperacoesVenda.xml")) & ";"
                                                   CType(f, frmOperacoesVenda).cmdExcluirLayout.PerformClick()
                                               End If
                                           End Sub)
            pela_ribbon("BarButtonItem45", Sub(f)
                                               If TypeOf f Is frmClientesCrediario Then
                                                   CType(f, frmClientesCrediario).BarButtonItem19.PerformClick()
                                                   wc_existe &= IO.File.Exists(IO.Path.Combine(wc_pasta, "XML", "frmClientesCrediario.xml")) & ";"
                                                   CType(f, frmClientesCrediario).BarButtonItem20.PerformClick()
                                               End If
                                           End Sub)
            Assert.Equal("True;True;", wc_existe)
            Assert.Equal("Layout salvo com sucesso.;Layout excluído com sucesso.;Layout salvo com sucesso.;Layout excluído com sucesso.", String.Join(";", wl_mensagens))
            Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(wc_pasta, "XML")))
        Finally
            ChDir(wc_antes)
        End Try
    End Sub

    ' Defaults: a bill launched in Central de Lançamentos is marked Conferido Retaguarda once listed again, and a new
    ' cash movement type is listed and switched off in its Status screen.
    <Fact>
    Public Sub Conta_nova_conferida_e_tipo_de_movimento_novo_desativado()
        consulta("update loja set ativo=1 where codigo=1")
        consulta("insert into cp_grupo (descricao, ativo) values ('GRUPO CONFERE', 1)")
        consulta("insert into cp_subgrupo (descricao, cod_grupo, ativo, incidencia, iddre) values ('SUB CONFERE', (select max(codigo) from cp_grupo), 1, 0, 0)")
        consulta("insert into cp_ccusto (descricao, ativo) values ('CC CONFERE', 1)")
        consulta("insert into fornecedor (fantasia, razao) values ('FORN CONFERE', 'FORN CONFERE')")
        stPagarNota.codigofornecedor = consulta("select max(codigo) as c from fornecedor").Rows(0)("c")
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
                                                    clicar(f, .navIncluirParcelas)
                                                    clicar(f, .navSalvar)
                                                End With
                                            ElseIf TypeOf f Is frmNotasLancarParcelamento Then
                                                With CType(f, frmNotasLancarParcelamento)
                                                    .SpinEdit1.Value = 1
                                                    .LookUpEdit1.EditValue = 1
                                                    .cmdConfirma.PerformClick()
                                                End With
                                            End If
                                        End Sub)
        Dim wn_nota As Integer = consulta("select codigo from cp_nota where nota='" & wc_nota & "'").Rows(0)("codigo")
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                Dim frm = CType(f, frmNotas)
                                                frm.txtLancamento.Text = wn_nota.ToString
                                                frm.SimpleButton2.PerformClick()
                                                frm.GridView1.SelectAll()
                                                frm.cmdConferidoRetaguarda.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal(1, CInt(consulta("select cod_statusconferencia from cp_nota where codigo=" & wn_nota).Rows(0)(0)))

        Dim wc_mov As String = "SANGRIA " & Format(Now, "HHmmss")
        pela_ribbon("BarButtonItem50", Sub(f)
                                           If TypeOf f Is frmVendaMovimento Then
                                               Dim frm = CType(f, frmVendaMovimento)
                                               clicar(frm, frm.navNovoTipo)
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbvenda_movimento.Rows.IndexOf(frm.tbvenda_movimento.Select("descricao='" & wc_mov & "'")(0)))
                                               clicar(frm, frm.navStatus)
                                           ElseIf TypeOf f Is frmVendaMovimentoManutencao Then
                                               Dim frm = CType(f, frmVendaMovimentoManutencao)
                                               frm.txtDescricao.Text = wc_mov
                                               frm.LookUpEdit2.EditValue = 4
                                               frm.cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmVendaMovimentoStatus Then
                                               CType(f, frmVendaMovimentoStatus).RadioGroup1.EditValue = False
                                               CType(f, frmVendaMovimentoStatus).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens.Where(Function(m) Not m.Contains("sucesso"))))
        Assert.False(CBool(consulta("select ativo from venda_movimento where descricao='" & wc_mov & "'").Rows(0)(0)))
    End Sub

    Private Function cpf() As String
        Dim d As New List(Of Integer)
        Dim r As New Random
        For i = 1 To 9 : d.Add(r.Next(10)) : Next
        For n = 0 To 1
            Dim s As Integer = 0
            For i = 0 To d.Count - 1 : s += d(i) * (d.Count + 1 - i) : Next
            d.Add(If(s Mod 11 < 2, 0, 11 - s Mod 11))
        Next
        Dim c As String = String.Join("", d)
        Return c.Substring(0, 3) & "." & c.Substring(3, 3) & "." & c.Substring(6, 3) & "-" & c.Substring(9)
    End Function

    ' A column written: a customer saved in Clientes shows its registration date there and counts as new in
    ' Efetividade do Cashback for a sale of the same day (the sale as the store's point of sale writes it).
    <Fact>
    Public Sub Cliente_novo_tem_data_de_cadastro_e_conta_como_novo()
        Dim wc_cpf As String = cpf()
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                clicar(f, CType(f, frmClientesCadastro).navIncluir)
                                            ElseIf TypeOf f Is frmCadastroCliente Then
                                                Dim frm = CType(f, frmCadastroCliente)
                                                frm.txtCPF.Text = wc_cpf
                                                frm.cmdAvancar.PerformClick()
                                                frm.txtNome.Text = "CLIENTE NOVO " & wc_cpf
                                                Application.DoEvents()
                                                clicar(frm, frm.navSalvar)
                                            End If
                                        End Sub)
        Dim wo_data As Object = Nothing
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                Dim frm = CType(f, frmClientesCadastro)
                                                frm.txtCPF.Text = wc_cpf
                                                frm.SimpleButton1.PerformClick()
                                                wo_data = frm.tbClientes.Rows(0)("datacadastroincial")
                                            End If
                                        End Sub)
        Assert.True(wo_data IsNot Nothing, String.Join(";", wl_mensagens))
        Assert.Equal(Today, CDate(wo_data).Date)

        Dim wn_cliente As Integer = consulta("select codigo from clientes where cpf='" & wc_cpf & "'").Rows(0)("codigo")
        consulta("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values ('LOJA " & wc_cpf & "', 'LOJA', 1, 1, 0)")
        Dim wn_loja As Integer = consulta("select max(codigo) as c from loja").Rows(0)("c")
        consulta("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, codcliente) values (" & wn_loja & ", 1, 1, '" & Format(Today, "yyyy-MM-dd") & "', '10:00', 'CAIXA01', 100, 0, " & wn_cliente & ")")
        Dim wn_novos As Integer = -1
        pela_ribbon("BarButtonItem60", Sub(f)
                                           If TypeOf f Is frmCB_EfetividadeCashback Then
                                               Dim frm = CType(f, frmCB_EfetividadeCashback)
                                               frm.SimpleButton5.PerformClick()
                                               wn_novos = frm.tbCadastro.Select("cod_loja=" & wn_loja)(0)("qtdnovo")
                                           End If
                                       End Sub)
        Assert.Equal(1, wn_novos)
    End Sub

End Class
