' A new database's column defaults, columns and start rows, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

Public Class BancoNovoLinhasTests
    Inherits TesteRibbon

    ' A default: a store saved in Lojas (with the controle row licence activation writes) is listed by the stores' pick list, due for its initial inventory.
    <Fact>
    Public Sub Loja_incluida_entra_nas_listas()
        controle_ativado()
        Dim wc_nome As String = "LJ" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem13", Sub(f)
                                           If TypeOf f Is frmLojas Then
                                               botao(f, "Incluir").PerformClick()
                                           ElseIf TypeOf f Is frmLojasManutencao Then
                                               Dim frm = CType(f, frmLojasManutencao)
                                               escolher(frm.TextEdit1, wc_nome)
                                               escolher(frm.TextEdit2, "X9")
                                               escolher(frm.TextEdit3, wc_nome)
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Using frm As New frmLojasSelecionar
            Assert.True(frm.carrega_datasets())
            Dim dr() As DataRow = frm.tbLoja.Select("fantasia='" & wc_nome & "'")
            Assert.Equal(1, CInt(dr.Single()("inventario_inicial")))
        End Using
    End Sub

    ' A missing column: the customer screen's postcode lookup fills the address from the postcode service.
    <Fact>
    Public Sub Cep_preenche_endereco_do_cliente()
        VariaveisPublicas.wc_cnWebDNE = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/dne/service.asmx"
        Dim wc_rua As String = ""
        pela_ribbon("BarButtonItem220", Sub(f)
                                            If TypeOf f Is frmClientesCadastro Then
                                                clicar(f, CType(f, frmClientesCadastro).navIncluir)
                                            ElseIf TypeOf f Is frmCadastroCliente Then
                                                Dim frm = CType(f, frmCadastroCliente)
                                                frm.txtCPF.Text = "529.982.247-25"
                                                frm.cmdAvancar.PerformClick()
                                                frm.txtCEP.Text = "01310-100"
                                                frm.SimpleButton7.PerformClick()
                                                wc_rua = frm.txtLogradouro.Text & "/" & frm.txtCidade.Text
                                            End If
                                        End Sub)
        Assert.Equal("PAULISTA/SÃO PAULO", wc_rua)
    End Sub

    ' A start row: Grupo de Conta › Incluir offers the DRE groups and saves the group under the first.
    <Fact>
    Public Sub Grupo_de_conta_incluido_no_grupo_dre()
        Dim wc_nome As String = "GRUPO DRE " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem84", Sub(f)
                                           If TypeOf f Is frmCP_GrupoConta Then
                                               botao(f, "Incluir").PerformClick()
                                           ElseIf TypeOf f Is frmCP_GrupoManutencao Then
                                               Dim frm = CType(f, frmCP_GrupoManutencao)
                                               frm.txtDescricao.Text = wc_nome
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(1, consulta("select codigo from cp_grupo where cod_grupodre=1 and descricao='" & wc_nome & "'").Rows.Count)
    End Sub

End Class
