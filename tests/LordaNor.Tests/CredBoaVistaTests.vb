' The credit bureau queries (Boa Vista/ACSP, the stand-in of stubs/Servicos) from Crediário › Pré Análise
' Novo Cliente and from a customer's credit analysis.
Imports LordaNor

''' <summary>
''' Each run goes through the ribbon harness of TesteRibbon. The constructor resets the store login,
''' the score bands and both test customers, so every run starts from the same rows.
''' </summary>
Public Class CredBoaVistaTests
    Inherits TesteRibbon

    ''' <summary>
    ''' SQL list of the two CPFs, pasted into the in clauses of the constructor and of the test.
    ''' </summary>
    Private Const wc_cpfs As String = "('123.456.789-09','987.654.321-00')"

    Public Sub New()
        ' The bureau URL points at the local port taken from LN_SERVICOS_PORTA, or at 8090 when
        ' that variable is unset.
        Environment.SetEnvironmentVariable("LN_BOAVISTA_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/boavista")
        ' What Integração Boa Vista and Limites por Faixa de Score save.
        consulta("update loja set boavistaintegrado=1, boavistausuario='LOJA1', boavistasenha='x'")
        ' The table keeps one band only, scores 600 to 999, holding four limit columns. A score
        ' outside it finds no band.
        consulta("delete from cred_faixascore")
        consulta("insert into cred_faixascore (inicio,final,l1com,l1sem,l2com,l2sem) values (600,999,1500,1000,2000,1500)")
        ' Analyses are deleted before their customers, because they are selected through those
        ' customers' codes.
        consulta("delete from cred_analise where codcli in (select codigo from clientes where cpf in " & wc_cpfs & ")")
        consulta("delete from clientes where cpf in " & wc_cpfs)
    End Sub

    <Fact>
    Public Sub Pre_analise_e_analise_consultam_score_e_restricao()
        Dim wc_limites As String = ""
        ' Each CPF goes through the pre-analysis once. The handler first meets the CPF form, whose
        ' button opens the pre-analysis form for that CPF.
        For Each wc_cpf In {"123.456.789-09", "987.654.321-00"}
            pela_ribbon("BarButtonItem116", Sub(f)
                                                If TypeOf f Is frmCPFClienteCrediario Then
                                                    CType(f, frmCPFClienteCrediario).txtCPF.Text = wc_cpf
                                                    CType(f, frmCPFClienteCrediario).SimpleButton1.PerformClick()
                                                    Return
                                                End If
                                                With CType(f, frmCredPreAnaliseBoaVista)
                                                    .txtNome.Text = "CLIENTE " & wc_cpf
                                                    .dtNascimento.EditValue = New Date(1980, 5, 10)
                                                    .cmdAnalise.PerformClick()
                                                    ' Appends "with/without;" for each customer, so the
                                                    ' assertion below reads both runs in order.
                                                    wc_limites &= .lblLimiteTotalC.Text & "/" & .lblLimiteTotalS.Text & ";"
                                                End With
                                            End Sub)
        Next
        ' The first CPF gets the band's 1500 and 1000. The second gets empty labels, matching its
        ' restriction checked next.
        Assert.Equal("R$ 1.500,00/R$ 1.000,00;/;", wc_limites)
        ' The only message raised is the restriction notice of the second customer.
        Assert.Equal({"Cliente com restrição.."}, wl_mensagens)
        ' Ordered by analysis code, so the rows follow the order in which the pre-analyses ran.
        Dim tb = consulta("select c.codigo, a.restricao, a.score, a.limitec from cred_analise a join clientes c on c.codigo=a.codcli where c.cpf in " & wc_cpfs & " order by a.codigo")
        ' 750 falls in the 600–999 band and takes limit 1500. The restricted customer has score 0
        ' and limit 0.
        Assert.Equal({"0 750 1500", "1 0 0"}, tb.Rows.Cast(Of DataRow).Select(Function(r) r("restricao") & " " & r("score") & " " & CInt(r("limitec"))).ToArray())
        ' The customers it saves open in the ficha, which reads negativado (the save leaves it to the column's default).
        Assert.Equal(0, CInt(consulta("select count(*) from clientes where negativado is null and cpf in " & wc_cpfs).Rows(0)(0)))

        ' The customer's credit analysis runs the same queries on the customer's CPF and the stores' login.
        Using frm As New frmCredAnaliseCredito, tm As New System.Windows.Forms.Timer With {.Interval = 100}
            ' Every 100 ms the timer presses OK on each open message form, so modal messages
            ' raised during the analysis can't stall the test.
            AddHandler tm.Tick, Sub()
                                    For Each m In System.Windows.Forms.Application.OpenForms.OfType(Of frmMensagem).ToList()
                                        m.cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            Dim tbPedido As New dsApoio.TabelasSelectDataTable
            ' Reruns the analysis for each saved customer and expects the same restriction and
            ' score the pre-analysis stored.
            For Each r As DataRow In tb.Rows
                stCliente.codigo = r("codigo")
                tbPedido.Rows.Clear()
                ' The request asks for the customer's row by code and for the store rows with the
                ' login columns. The form reads both from dsTabelas.
                Rotinas.inserir_pedido_select(tbPedido, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
                Rotinas.inserir_pedido_select(tbPedido, "loja", "loja", "codigo,fantasia,boavistaintegrado,boavistausuario,boavistasenha", "", 0, "", 0, "", "", "")
                frm.dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbPedido)
                Assert.True(frm.consultar_boa_vista_online())
                Assert.Equal(r("restricao") & " " & r("score"), stCrediario.pegarestricao & " " & stCrediario.pegascore)
            Next
        End Using
    End Sub

End Class
