' Screen commands reached through the handlers joined to their buttons and bar items, against the SQL Server stand-in.
Imports LordaNor

Public Class EventosTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so these globals are set again before every test.
    ''' </summary>
    Public Sub New()
        ' The screens read and write dates day first, as on the machines they run on.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' Globals the screens read: access type "D", the client number and the direct connection
        ' string from BancoTeste.
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Answers the program's own dialogs while a command runs: Sim to every question, Ok to every
    ''' message.
    ''' </summary>
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        ' A WinForms Timer ticks on the UI thread only while messages are pumped. The modal loop
        ' of a dialog opened by a command pumps them, so the timer can answer that dialog every
        ' 100 ms.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied with ToList because a clicked dialog closes
                                ' and changes the collection during the loop.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        ' Returned already started; callers wrap it in Using so it is disposed as soon as the
        ' command returns.
        tm.Start()
        Return tm
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' Gives the newest codigo of a table. On an empty table max returns NULL, and the
        ' conversion to Integer throws.
        Return WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ''' <summary>
    ''' Creates a group, subgroup and cost centre, then a provision of 120 with tipodc 'D' and one
    ''' instalment due today, and returns its code.
    ''' </summary>
    Private Function nova_provisao(wc_obs As String) As Integer
        ' Dates go into the SQL as 'yyyy-MM-dd' literals, whatever the pt-BR culture set in the
        ' constructor.
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        ' The new group's ordem is one past the highest, or 1 when cp_grupo is empty, through
        ' isnull.
        WebServiceLocal.carrega_cadastro_query(1, "insert into cp_grupo (descricao, ativo, ordem) values ('GRUPO EVENTOS', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
        Dim wn_grupo As Integer = ultimo_codigo("cp_grupo")
        WebServiceLocal.carrega_cadastro_query(1, "insert into cp_subgrupo (descricao, cod_grupo, ativo) values ('SUB EVENTOS', " & wn_grupo & ", 1)")
        Dim wn_subgrupo As Integer = ultimo_codigo("cp_subgrupo")
        WebServiceLocal.carrega_cadastro_query(1, "insert into cp_ccusto (descricao, ativo, cod_loja) values ('CC EVENTOS', 1, 1)")
        Dim wn_ccusto As Integer = ultimo_codigo("cp_ccusto")
        WebServiceLocal.carrega_cadastro_query(1, "insert into cp_provisaocab (cod_ccusto, cod_grupo, cod_subgrupo, dtlanca, vlliquido, obs, tipodc, qtdparcelas, dtprimeirovencimento, dtultimovencimento) values (" &
                                               wn_ccusto & ", " & wn_grupo & ", " & wn_subgrupo & ", " & wc_hoje & ", 120, '" & wc_obs & "', 'D', 1, " & wc_hoje & ", " & wc_hoje & ")")
        Return ultimo_codigo("cp_provisaocab")
    End Function

    <Fact>
    Public Sub Provisoes_do_mes_listadas_pelo_botao_Filtrar()
        Dim wn_codigo As Integer = nova_provisao("PROVISAO FILTRO")
        Using frm As New frmProvisoes
            frm.Show()
            frm.SimpleButton5.PerformClick()
            ' Exactly one row for this provision must come back, with its group description joined
            ' in.
            Dim linhas = frm.tbCPNota.Select("codigo=" & wn_codigo)
            Assert.Single(linhas)
            Assert.Equal("GRUPO EVENTOS", linhas(0)("grupo_descricao"))
        End Using
    End Sub

    <Fact>
    Public Sub Provisao_duplicada_para_o_ano_seguinte()
        Dim wn_codigo As Integer = nova_provisao("PROVISAO ANO")
        Using frm As New frmProvisoes
            frm.Show()
            frm.SimpleButton5.PerformClick()
            ' The grid's row handle is derived from the provision's index in tbCPNota, so the copy
            ' command acts on this provision.
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbCPNota.Rows.IndexOf(frm.tbCPNota.Select("codigo=" & wn_codigo)(0)))
            ' Sim and Ok are answered only while cmdOutroAno runs; disposing the timer stops it
            ' before the next test.
            Using tm = responder_dialogos()
                frm.cmdOutroAno.PerformClick()
            End Using
        End Using
        ' codigo > wn_codigo with the same obs finds the copy. Its first due date must be today
        ' plus one year.
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select dtprimeirovencimento from cp_provisaocab where obs='PROVISAO ANO' and codigo>" & wn_codigo)
        Assert.Equal(Today.AddYears(1), CDate(tb.Rows(0)("dtprimeirovencimento")))
    End Sub

    <Fact>
    Public Sub Lancamento_marcado_como_conferido_pela_retaguarda()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        ' The returned code is not needed; the call is made for the rows it creates.
        nova_provisao("PROVISAO NOTAS")
        ' The note starts with cod_statusconferencia 0 so the change to 1 is visible.
        WebServiceLocal.carrega_cadastro_query(1, "insert into cp_nota (nota, cod_statusconferencia, dtemissao, dtlanca, vlliquido) values ('EVT1', 0, '" & Format(Today, "yyyy-MM-dd") & "', '" & Format(Today, "yyyy-MM-dd") & "', 50)")
        Dim wn_codigo As Integer = ultimo_codigo("cp_nota")

        Using frm As New frmNotas
            frm.Show()
            frm.txtLancamento.Text = wn_codigo.ToString
            frm.SimpleButton2.PerformClick()
            frm.GridView1.SelectAll()
            frm.cmdConferidoRetaguarda.PerformClick()
            ' The status is checked both in the form's table and, after the form closes, in the
            ' database.
            Assert.Equal(1, CInt(frm.tbCPNota.Rows(0)("cod_statusconferencia")))
        End Using
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select cod_statusconferencia from cp_nota where codigo=" & wn_codigo)
        Assert.Equal(1, CInt(tb.Rows(0)("cod_statusconferencia")))
    End Sub

    <Fact>
    Public Sub Parcelas_em_aberto_do_cliente_com_dias_de_atraso()
        ' Ten days ago serves as both the emission date and the due date of the only instalment.
        Dim wc_dia As String = "'" & Format(Today.AddDays(-10), "yyyy-MM-dd") & "'"
        WebServiceLocal.carrega_cadastro_query(1, "insert into clientes (nome) values ('CLIENTE EVENTOS')")
        Dim wn_cliente As Integer = ultimo_codigo("clientes")
        WebServiceLocal.carrega_cadastro_query(1, "insert into cred_contrato (codcli, codloja, codplano, codstatus, codusuario, dtemissao, ncontrato, qtdparcelas, vlcompra, vlentrada, vltotal) values (" & wn_cliente & ", 1, 2, 1, " & ultimo_codigo("usuario") & ", " & wc_dia & ", 'EVT1', 1, 100, 0, 100)")
        WebServiceLocal.carrega_cadastro_query(1, "insert into cred_parcela (codcontrato, codstatus, descrparcela, dtvencimento, nparcela, valor) values (" & ultimo_codigo("cred_contrato") & ", 1, '1/1', " & wc_dia & ", 1, 100)")
        ' The screen is opened for this client through these globals. The assertions right after
        ' Show rely on the open-instalment table being filled on opening.
        VariaveisPublicas.stCliente.codigo = wn_cliente
        VariaveisPublicas.stCliente.nome = "CLIENTE EVENTOS"

        Using frm As New frmCredContratosCliente
            frm.Show()
            Dim tbAberto As DataTable = frm.dsTabelas.Tables("cred_parcelaaberto")
            Assert.Equal(1, tbAberto.Rows.Count)
            ' Due ten days ago and counted to today, so 10 days late.
            Assert.Equal(10, CInt(tbAberto.Rows(0)("diasatraso")))

            ' Counted again up to another base date by the Atualizar button.
            frm.dtBaseCalculo.DateTime = Today.AddDays(-4)
            frm.SimpleButton1.PerformClick()
            ' Counted to a base date four days ago instead, so the delay is 10 - 4 = 6 days.
            Assert.Equal(6, CInt(frm.dsTabelas.Tables("cred_parcelaaberto").Rows(0)("diasatraso")))
        End Using
    End Sub

    <Fact>
    Public Sub Envio_de_defeitos_enviado_ao_fornecedor()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        ' Statuses are seeded only when the table is empty, with codes 1, 3 and 4. The send is
        ' expected to move the batch from 1 to 3.
        If WebServiceLocal.carrega_cadastro_query(1, "select codigo from defeito_status").Rows.Count = 0 Then
            WebServiceLocal.carrega_cadastro_query(1, "insert into defeito_status (codigo, descricao) values (1, 'PENDENTE')")
            WebServiceLocal.carrega_cadastro_query(1, "insert into defeito_status (codigo, descricao) values (3, 'ENVIADO')")
            WebServiceLocal.carrega_cadastro_query(1, "insert into defeito_status (codigo, descricao) values (4, 'FINALIZADO')")
        End If
        WebServiceLocal.carrega_cadastro_query(1, "insert into fornecedor (fantasia, razao) values ('FORN EVENTOS', 'FORN EVENTOS LTDA')")
        ' The batch starts at status 1 with 2 pairs, under the supplier just inserted.
        WebServiceLocal.carrega_cadastro_query(1, "insert into defeito_agrupado (cod_fornecedor, cod_status, dtemissao, qtde_pares, usuario_emissao) values (" & ultimo_codigo("fornecedor") & ", 1, '" & Format(Today, "yyyy-MM-dd") & "', 2, 1)")
        Dim wn_envio As Integer = ultimo_codigo("defeito_agrupado")

        Using frm As New frmDefeitosFornecedor
            frm.Show()
            frm.SimpleButton5.PerformClick()
            Dim rw As DataRow = frm.tbDefeito_agrupado.Select("codigo=" & wn_envio)(0)
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbDefeito_agrupado.Rows.IndexOf(rw))
            Using tm = responder_dialogos()
                frm.cmdEnviarFornecedor.PerformClick()
            End Using
            ' rw is the row the grid shows, so the new status is checked in memory and then in the
            ' database.
            Assert.Equal(3, CInt(rw("cod_status")))
        End Using
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select cod_status from defeito_agrupado where codigo=" & wn_envio)
        Assert.Equal(3, CInt(tb.Rows(0)("cod_status")))
    End Sub

    <Fact>
    Public Sub Produto_marketplace_listado_e_bloqueado_para_alteracao()
        WebServiceLocal.carrega_cadastro_query(1, "insert into modelo (descricao) values ('MODELO EVENTOS')")
        ' The marketplace product starts with bloqueioeditar 0 on the model just inserted, so the
        ' blocking command's effect shows as 1.
        WebServiceLocal.carrega_cadastro_query(1, "insert into mp_modelo (cod_modelo, produtomp, modelo_ativo, bloqueioeditar) values (" & ultimo_codigo("modelo") & ", 'PRODUTO EVENTOS', 1, 0)")
        Dim wn_produto As Integer = ultimo_codigo("mp_modelo")

        Using frm As New frmMP_Produtos
            frm.Show()
            frm.cmdBuscaTodos.PerformClick()
            Dim rw As DataRow = frm.tbMPModelo.Select("codigo=" & wn_produto)(0)
            frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbMPModelo.Rows.IndexOf(rw))
            Using tm = responder_dialogos()
                frm.cmdBloqueio.PerformClick()
            End Using
        End Using
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select bloqueioeditar from mp_modelo where codigo=" & wn_produto)
        Assert.True(CBool(tb.Rows(0)("bloqueioeditar")))
    End Sub

End Class
