' Screens reached as the program reaches them: a child from its parent's link, a screen opened in the state its item sets,
' the generic register of a basic table, a screen nothing opened given its ribbon item, and the ribbon's layout.
Imports System.Windows.Forms
Imports LordaNor

Public Class TelasUnidasTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Transferencia_entre_contas_pela_conta_corrente()
        ' No screen creates a bank account: the second account is made here.
        consulta("insert into cp_contacorrente (codigo,descricao,ativo) values (906,'CONTA TESTE TRANSFERENCIA',1)")
        pela_ribbon("BarButtonItem218", Sub(f)
                                            If TypeOf f Is frmContaCorrente Then
                                                clicar(f, CType(f, frmContaCorrente).navTransferir)
                                            ElseIf TypeOf f Is frmContaCorrenteTransferencia Then
                                                Dim frm = CType(f, frmContaCorrenteTransferencia)
                                                frm.lookConta.EditValue = 1
                                                frm.lookContaEntra.EditValue = 906
                                                frm.calValor.Value = 123.45
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        Assert.Equal(123.45D, CDec(consulta("select valorc from cp_extrato where cod_cc=906").Rows(0)("valorc")))
        Assert.Equal(1, consulta("select codigo from cp_extrato where cod_cc=1 and valord=123.45").Rows.Count)
    End Sub

    <Fact>
    Public Sub Tipo_de_documento_do_crediario_pelo_seu_item()
        Dim wc_nome As String = "DOC CRED " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem302", Sub(f)
                                            If TypeOf f Is frmTipoDocDigital Then
                                                clicar(f, CType(f, frmTipoDocDigital).navIncluir)
                                            ElseIf TypeOf f Is frmTipoDocDigitalManutencao Then
                                                Dim frm = CType(f, frmTipoDocDigitalManutencao)
                                                frm.txtDescricao.Text = wc_nome
                                                frm.optObrigatorio.EditValue = True
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' The credit analysis lists the documents of tipo 3 (frmCredAnaliseCredito).
        Assert.Equal(3, CInt(consulta("select tipo from digital_tipodoc where descricao='" & wc_nome & "'").Rows(0)("tipo")))
    End Sub

    <Fact>
    Public Sub Tamanhos_de_uma_grade_pelo_cadastro_padrao()
        Dim wn_tamanho As Integer = 30
        pela_ribbon("BarButtonItem308", Sub(f)
                                            If TypeOf f Is frmCadastroPadrao Then
                                                For wn_i As Integer = 1 To 10
                                                    clicar(f, CType(f, frmCadastroPadrao).navIncluir)
                                                Next
                                            ElseIf TypeOf f Is frmCadastroPadraoManutencao Then
                                                Dim frm = CType(f, frmCadastroPadraoManutencao)
                                                frm.txtDescricao.Text = "N" & wn_tamanho
                                                wn_tamanho += 1
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        ' Added in order, listed in order past the ninth size.
        Dim tb = consulta("select descricao from tamanho where descricao like 'N%' order by ordem")
        Assert.Equal(10, tb.Rows.Count)
        Assert.Equal("N39", tb.Rows(9)("descricao").ToString)
    End Sub

    <Fact>
    Public Sub Compras_detalhado_pelo_seu_item()
        Dim wl_filtrou As Boolean = False
        pela_ribbon("BarButtonItem319", Sub(f)
                                            If TypeOf f Is frmCR_Compras_Detalhado Then
                                                Dim frm = CType(f, frmCR_Compras_Detalhado)
                                                frm.SimpleButton5.PerformClick()
                                                wl_filtrou = frm.GridControl1.DataSource IsNot Nothing
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        Assert.True(wl_filtrou)
    End Sub

    <Fact>
    Public Sub Cada_item_de_um_grupo_diz_sua_tela_e_os_atributos_tem_grupo()
        Using frm As New frmInicial
            Dim wl_atributos As Boolean = False
            For Each pg As DevExpress.XtraBars.Ribbon.RibbonPage In frm.ribGeral.Pages
                For Each gr As DevExpress.XtraBars.Ribbon.RibbonPageGroup In pg.Groups
                    Dim captions = gr.ItemLinks.Select(Function(l) l.Item.Caption).ToList()
                    Assert.Equal(captions.Count, captions.Distinct().Count())
                    wl_atributos = wl_atributos Or gr.ItemLinks.Any(Function(l) l.Item Is frm.ribAtributos)
                Next
            Next
            Assert.True(wl_atributos)
        End Using
    End Sub

End Class
