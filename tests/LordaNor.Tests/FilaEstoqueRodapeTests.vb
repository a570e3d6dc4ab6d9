' The main window's stock footer (automatizacao_estoque.verificacao_comunicacao, run at login and by the stock timer)
' while Atualização Geral de Estoque's queue waits: each queued product carries its creation time.
Imports LordaNor

Public Class FilaEstoqueRodapeTests
    Inherits TesteRibbon

    ' With the marketplace switched on, the stock timer on this computer (Configuração de Marketplace Avançado: Estoque
    ' Automático, this computer with Exibir Mensagem; Comunicação: stock sync on) and a recent sync, the products that
    ' Atualização Geral queued leave the footer's text at the next login; a product queued over 90 minutes ago turns it
    ' into the warning.
    <Fact>
    Public Sub Rodape_com_produtos_na_fila_e_produto_parado()
        Dim wc_maquina As String = Windows.Forms.SystemInformation.ComputerName
        If consulta("select codigo from computadores where nome='" & wc_maquina & "'").Rows.Count = 0 Then
            sql("insert into computadores (nome, serie, autorizado) values (@p0, @p1, 1)", wc_maquina, Rotinas.serial_hd())
        End If
        controle_ativado()
        Dim par As DataRow = consulta("select mp_avancado, estoqueautomatico, sincro_estoque_ativo, computador_estoque, sincro_estoque_data, programa_atualizacao from mp_parametros").Rows(0)
        Dim wo_marketplace As Object = consulta("select marketplace from parametros").Rows(0)(0)
        Dim pc As DataRow = consulta("select codigo, mensagemestoquemp from computadores where nome='" & wc_maquina & "'").Rows(0)
        Dim ini As frmInicial = LordaNor.My.MyProject.Forms.frmInicial
        Dim wl_mp() As Boolean = {VariaveisPublicas.stMarketPlace.marketplaceavancado, VariaveisPublicas.stMarketPlace.estoqueautomatico}
        Try
            sql("update parametros set marketplace=1")
            sql("update mp_parametros set mp_avancado=1, estoqueautomatico=1, sincro_estoque_ativo=1, computador_estoque=@p0, programa_atualizacao=null", pc("codigo"))
            sql("update computadores set mensagemestoquemp=1 where codigo=@p0", pc("codigo"))
            Assert.True(automatizacao_estoque.atualizar_data_estoque_marketplace())
            modelo_anunciado("FR" & Format(Now, "HHmmssfff"), 1, 2)
            pela_ribbon("BarButtonItem155", Sub(f)
                                                Dim frm = CType(f, frmMP_AutoAtualizarEstoque)
                                                frm.chkCiente.Checked = True
                                                frm.cmdConfirma.PerformClick()
                                            End Sub)
            Assert.True(CInt(consulta("select count(*) from mp_autofilaestoque").Rows(0)(0)) >= 2, String.Join(" | ", wl_mensagens))

            Using frm As New frmUsuarioSenha1
                Assert.Equal("", frm.validar_acesso("ADMIN", "1234"))
            End Using
            Assert.True(ini.carregar_dataset())
            Assert.Equal("Atualização de Estoque Marketplace configurada nesta Máquina", ini.lblAtualizacaoEstoqueMP.Text)

            sql("update mp_autofilaestoque set datacriacao=@p0 where codigo=(select min(codigo) from mp_autofilaestoque)", Now.AddMinutes(-91))
            Assert.True(ini.carregar_dataset())
            Assert.Equal("Produto parado na Fila de Atualização", ini.lblAtualizacaoEstoqueMP.Text)
        Finally
            ini.timerEstoqueMP.Enabled = False
            VariaveisPublicas.stMarketPlace.marketplaceavancado = wl_mp(0) : VariaveisPublicas.stMarketPlace.estoqueautomatico = wl_mp(1)
            consulta("delete from mp_autofilaestoque")
            sql("update mp_parametros set mp_avancado=@p0, estoqueautomatico=@p1, sincro_estoque_ativo=@p2, computador_estoque=@p3, sincro_estoque_data=@p4, programa_atualizacao=@p5", par.ItemArray)
            sql("update computadores set mensagemestoquemp=@p0 where codigo=@p1", pc("mensagemestoquemp"), pc("codigo"))
            sql("update parametros set marketplace=@p0", wo_marketplace)
        End Try
    End Sub

End Class
