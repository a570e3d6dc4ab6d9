' A store made in Cadastros › Lojas, set up as NF-e issuer in Nota Fiscal › Emissores de NF-e and issuing a note, from the ribbon.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Goes from nothing to an authorized note through the screens alone. It creates CFOP 5103 in the
''' CFOP screen and a store in Lojas, then completes that store as NF-e issuer with address and
''' taxes. Finally it issues a note from the notes panel against the local address set in
''' LN_WEBHOMOLOGACAO_URL. The order matters, because each later screen selects the store or CFOP
''' that the earlier ones wrote. A separate test checks alphanumeric CNPJ validation through
''' Rotinas.Valida_CNPJ.
''' </summary>
Public Class LojaEmissorNFeTests
    Inherits TesteRibbon

    ' Lojas writes few of the store's columns: the issuer screen and the note's issue read the others (NF-e name, address, taxes, environment).
    <Fact>
    Public Sub Loja_incluida_emite_NFe()
        controle_ativado()
        ' The URL takes its port from LN_SERVICOS_PORTA, or 8090 when that is unset, and is set
        ' before any screen opens.
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/invoicy/homologacao")
        ' The note's CFOP, made in its screen with the normal regime's taxes.
        consulta("delete from nfe_cfop where codigo=5103")
        ' Incluir on the CFOP list opens the maintenance screen handled in the second branch; the
        ' CSTs 00, 53, 01 and 01 go to ICMS, IPI, PIS and COFINS.
        pela_ribbon("BarButtonItem317", Sub(f)
                                            If TypeOf f Is frmNFE_cfop Then
                                                botao(f, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmNFE_cfopmanutencao Then
                                                Dim frm = CType(f, frmNFE_cfopmanutencao)
                                                frm.spCFOP.Value = 5103
                                                frm.txtDescricao.Text = "VENDA"
                                                frm.txtNatureza.Text = "VENDA"
                                                frm.icms_n_cst.Text = "00"
                                                frm.ipi_n_cst.Text = "53"
                                                frm.pis_n_cst.Text = "01"
                                                frm.cofins_n_cst.Text = "01"
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        ' A millisecond stamp keeps the store name unique, so the lookup by fantasia below finds a
        ' single row.
        Dim wc_nome As String = "LE" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem13", Sub(f)
                                           If TypeOf f Is frmLojas Then
                                               botao(f, "Incluir").PerformClick()
                                           ElseIf TypeOf f Is frmLojasManutencao Then
                                               Dim frm = CType(f, frmLojasManutencao)
                                               escolher(frm.TextEdit1, wc_nome)
                                               escolher(frm.TextEdit2, "E9")
                                               escolher(frm.TextEdit3, wc_nome)
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Dim wn_loja As Integer = consulta("select codigo from loja where fantasia='" & wc_nome & "'").Rows(0)(0)
        ' Shared by the issuer setup and the note's issuer choice: it focuses the new store by its
        ' position in tbLoja.
        Dim selecionar_loja = Sub(frm As frmNFE_emissorlista) frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=" & wn_loja)(0))
        pela_ribbon("BarButtonItem120", Sub(f)
                                            If TypeOf f Is frmNFE_emissorlista Then
                                                selecionar_loja(f)
                                                botao(f, "Alterar").PerformClick()
                                            ElseIf TypeOf f Is frmNFE_emissornovo Then
                                                Dim frm = CType(f, frmNFE_emissornovo)
                                                ' cmdEmitente opens frmEndereco, answered in the
                                                ' third branch, before the regime, default CFOP
                                                ' 5102, CSTs and series 1 are set and saved.
                                                frm.cmdEmitente.PerformClick()
                                                frm.cmbRegime.EditValue = 3
                                                frm.txtcfop.Text = "5102"
                                                frm.txticms_cst.Text = "00"
                                                frm.txtpis_cst.Text = "01"
                                                frm.txtcofins_cst.Text = "01"
                                                frm.spSerie.Value = 1
                                                frm.cmdSalvar.PerformClick()
                                            ElseIf TypeOf f Is frmEndereco Then
                                                Dim frm = CType(f, frmEndereco)
                                                frm.txtRazao.Text = wc_nome & " LTDA"
                                                frm.txtCNPJ.Text = "11.222.333/0001-81"
                                                frm.txtIE.Text = "ISENTO"
                                                frm.cmbEstado.EditValue = "SP"
                                                frm.txtCEP.Text = "01001-000"
                                                frm.cmbTipoLogradouro.Text = "PRACA"
                                                frm.txtLogradouro.Text = "DA SE"
                                                frm.txtNumero.Text = "1"
                                                frm.txtBairro.Text = "SE"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.SpinEdit1.Value = 3550308
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' A note of the new store, issued from the notes panel.
        pela_ribbon("BarButtonItem222", Sub(f)
                                            If TypeOf f Is frmNFE_Painel Then
                                                Dim frm = CType(f, frmNFE_Painel)
                                                ' cmdNovaNota leads to the issuer list, the CFOP
                                                ' list and the note form in turn, each answered
                                                ' below; once the note is saved, the panel's first
                                                ' row is sent with cmdEmitirSEFAZ.
                                                frm.cmdNovaNota.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdEmitirSEFAZ.PerformClick()
                                            ElseIf TypeOf f Is frmNFE_emissorlista Then
                                                selecionar_loja(f)
                                                nav(f, "navSelecionar")
                                            ElseIf TypeOf f Is frmNFE_cfop Then
                                                Dim frm = CType(f, frmNFE_cfop)
                                                ' CFOP 5103 is chosen for the note here, not the
                                                ' issuer's default 5102.
                                                frm.GridView1.FocusedRowHandle = frm.tbCFOP.Rows.IndexOf(frm.tbCFOP.Select("codigo=5103")(0))
                                                nav(f, "navSelecionar")
                                            ElseIf TypeOf f Is frmNFE_Nota Then
                                                Dim frm = CType(f, frmNFE_Nota)
                                                frm.optPessoa.EditValue = 1
                                                frm.txtRazao.Text = "CLIENTE " & wc_nome
                                                frm.txtCPF.Text = "529.982.247-25"
                                                frm.txtCEP.Text = "01001-000"
                                                frm.txtLogradouro.Text = "PRACA DA SE"
                                                frm.txtNumero.Text = "1"
                                                frm.txtBairro.Text = "SE"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.SpinEdit1.EditValue = 3550308
                                                frm.cmbEstado.EditValue = "SP"
                                                ' Adds one item of 2 × 50,00 with no discount, so
                                                ' the note totals 100,00.
                                                frm.DsNFE.nfe_itens.Rows.Add(frm.DsNFE.nfe_itens.NewRow)
                                                With frm.DsNFE.nfe_itens.Rows(0)
                                                    .Item("codigoproduto") = "111"
                                                    .Item("descricaoproduto") = "PRODUTO 111"
                                                    .Item("ncm") = "61091000"
                                                    .Item("unidadeproduto") = "UN"
                                                    .Item("qtd") = 2
                                                    .Item("precobruto") = 50D
                                                    .Item("desconto") = 0D
                                                End With
                                                frm.BarButtonItem1.PerformClick()
                                            ElseIf TypeOf f Is frmNFE_Emitir Then
                                                CType(f, frmNFE_Emitir).cmdEmitir.PerformClick()
                                            End If
                                        End Sub)
        ' No message at all may appear during the whole flow.
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim tb As DataTable = consulta("select cod_status, codigosefaz, tot_nota, nota from nfe_cabec where cod_emissor=" & wn_loja)
        ' The new store's note: status 3 with SEFAZ code 100, total 100,00 and number 1 as that
        ' store's first note.
        Assert.Equal(3, CInt(tb.Rows(0)("cod_status")))
        Assert.Equal("100", tb.Rows(0)("codigosefaz"))
        Assert.Equal(100D, CDec(tb.Rows(0)("tot_nota")))
        Assert.Equal(1, CInt(tb.Rows(0)("nota")))
    End Sub

    ' An alphanumeric CNPJ: letters count their character code less 48 (A = 17), as the Receita Federal sets.
    <Fact>
    Public Sub CNPJ_alfanumerico_aceito()
        Assert.True(Rotinas.Valida_CNPJ("12.ABC.345/01DE-35"))
        ' The same number with its first check digit changed from 3 to 4 is rejected.
        Assert.False(Rotinas.Valida_CNPJ("12.ABC.345/01DE-45"))
    End Sub
End Class
