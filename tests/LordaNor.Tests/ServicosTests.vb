' The outside services reached through the program's own code, against the stand-ins of
' stubs/Servicos (bash stubs/Servicos/start.sh) and stubs/SqlServer.
Imports LordaNor

Public Class ServicosTests

    ''' <summary>
    ''' Base address of the local services every request of this class goes to; LN_SERVICOS_PORTA
    ''' chooses the port, and port 8090 is used when the variable is unset.
    ''' </summary>
    Private ReadOnly wc_servicos As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090")
    ''' <summary>
    ''' Filled by the timer of responder_dialogos; xUnit builds a new instance for each test, so
    ''' each test starts with no messages.
    ''' </summary>
    Private ReadOnly mensagens As New List(Of String)

    ''' <summary>
    ''' Sets the program's global connection settings before any test runs, so the program's code
    ''' reaches the test database and the local services.
    ''' </summary>
    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.wc_cnWebDNE = wc_servicos & "/dne/service.asmx"
        VariaveisPublicas.wc_cnWebVelmerex = wc_servicos & "/admservicenv.asmx"
        ' Set on the process, so the value stays for every later test that runs in the same
        ' process.
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", wc_servicos & "/invoicy/homologacao")
    End Sub

    ' Answers the program's dialogs while a command runs (Sim to questions), keeping the messages' text.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        ' A Windows Forms timer ticks on the UI thread's message loop, so it keeps firing while a
        ' modal dialog runs its own loop inside the command under test.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' Copied with ToList because pressing a button closes the dialog
                                ' and changes OpenForms during the loop.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then
                                        ' The text is read from the global before Ok is pressed,
                                        ' while the dialog is still open.
                                        mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    End If
                                Next
                            End Sub
        tm.Start()
        ' Returned already started; the caller's Using disposes it, which stops it.
        Return tm
    End Function

    ' The screens frmControleLicenca and frmNFE_Emitir are reached by name, so that this file builds
    ' while they are still left out of the program's build.
    Private Function tela(ByVal wc_nome As String, ByVal wc_rotina As String) As Object
        ' Assembly.GetType returns Nothing for an unknown name, so the type is searched in the
        ' assembly that holds VariaveisPublicas under the LordaNor namespace.
        Dim tipo As Type = GetType(VariaveisPublicas).Assembly.GetType("LordaNor." & wc_nome)
        ' Fails with the screen and routine named when the lookup finds no type or no public
        ' method of that name.
        Assert.True(tipo IsNot Nothing AndAlso tipo.GetMethod(wc_rotina) IsNot Nothing, wc_nome & "." & wc_rotina & " is not in the build")
        ' Needs a public parameterless constructor; the caller treats the result as a Form.
        Return Activator.CreateInstance(tipo)
    End Function

    Private Function controle(ByVal frm As System.Windows.Forms.Form, ByVal wc_nome As String) As Object
        ' The search includes nested containers; the first match is returned, and indexing throws
        ' when no control has that name.
        Return frm.Controls.Find(wc_nome, True)(0)
    End Function

    <Fact>
    Public Sub Consulta_de_CEP_preenche_o_endereco()
        ' Untyped columns, so the asserts compare strings; these are the columns that
        ' popular_tabela_cep fills.
        Dim tbCEP As New DataTable("cep")
        For Each wc As String In {"tipologradouro", "logradouro", "bairro", "cidade", "estado", "cidadeibge"}
            tbCEP.Columns.Add(wc)
        Next
        RotinasWeb.popular_tabela_cep("01310-100", 1, tbCEP)
        ' One CEP must give exactly one row.
        Assert.Equal(1, tbCEP.Rows.Count)
        Assert.Equal("PAULISTA", tbCEP.Rows(0)("logradouro"))
        Assert.Equal("SP", tbCEP.Rows(0)("estado"))
        Assert.Equal("3550308", tbCEP.Rows(0)("cidadeibge"))
    End Sub

    <Fact>
    Public Sub Ativacao_da_licenca_recusada_pelo_servico()
        Using tm = responder_dialogos()
            ' Both calls that follow are late bound, because the screen's type is known only at
            ' run time.
            Using frm As System.Windows.Forms.Form = tela("frmControleLicenca", "grava_servidor")
                controle(frm, "SpinEdit1").Value = 15
                ' The first argument matches wn_wregcliente set in the constructor.
                Assert.False(CType(frm, Object).grava_servidor("2026570", "1234567890"))
            End Using
        End Using
        ' Refused by the service, not failed: no error message.
        Assert.Empty(mensagens)
    End Sub

    <Fact>
    Public Sub Emissao_da_NFe_grava_a_chave_de_acesso()
        ' pt-BR culture, so the dates and numbers the emission formats follow the Brazilian
        ' layout.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        WebServiceLocal.carrega_cadastro_query(1, "insert into loja (fantasia, cnpj, homologacao, cod_regime, chaveacesso, codigoempresa) values ('LOJA NFE', '11222333000181', 1, 1, 'CHAVE-LOJA', 77)")
        ' The newest code is taken as the row just inserted; the note below points to it through
        ' cod_emissor.
        Dim wn_loja As Integer = WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) as codigo from loja").Rows(0)("codigo")
        ' cod_status starts at 2; the emission is expected to move it to 3.
        WebServiceLocal.carrega_cadastro_query(1, "insert into nfe_cabec (cod_status, nota, serie, cod_emissor, dtemissao) values (2, 4321, 1, " & wn_loja & ", '2024-05-10')")
        Dim wn_codnota As Integer = WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) as codigo from nfe_cabec").Rows(0)("codigo")

        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        VariaveisPublicas.stNFE.tipoemissao = "N"
        VariaveisPublicas.stNFE.notamarketplace = False
        ' These stNFE fields tie the emission to the note and store rows inserted above.
        VariaveisPublicas.stNFE.codnota = wn_codnota
        VariaveisPublicas.stNFE.codemissor = wn_loja
        Using tm = responder_dialogos()
            Using frm As System.Windows.Forms.Form = tela("frmNFE_Emitir", "emitir_nfe_nova")
                ' Show rather than ShowDialog, so the test goes on after the load and can set the
                ' TAG document afterwards.
                frm.Show()
                ' The fixed document of the TAG window, which the screen clears on load.
                VariaveisPublicas.stNFE.TAG_Velmerex = "<Envio><ModeloDocumento>NFe</ModeloDocumento><Versao>4.00</Versao><ide><cNF>12345678</cNF><cUF>35</cUF>" &
                    "<mod>55</mod><serie>1</serie><nNF>4321</nNF><dhEmi>2024-05-10T10:00:00</dhEmi><tpEmis>1</tpEmis></ide>" &
                    "<emit><CNPJ_emit>11222333000181</CNPJ_emit></emit></Envio>"
                ' The click runs the emission to its end on this thread, while the timer answers
                ' any dialog it opens.
                controle(frm, "cmdEmitir").PerformClick()
            End Using
        End Using

        Dim tbNota As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select chaveacesso, cod_status, codigosefaz, linkxml from nfe_cabec where codigo = " & wn_codnota)
        Dim wc_chave As String = tbNota.Rows(0)("chaveacesso").ToString()
        Assert.Equal(44, wc_chave.Length)
        ' The 43 digits are, in order: cUF, year and month of dhEmi, CNPJ_emit, mod, serie padded
        ' to 3, nNF padded to 9, tpEmis and cNF from the TAG document (2+4+14+2+3+9+1+8); the 44th
        ' digit is checked only by the length.
        Assert.StartsWith("3524051122233300018155001000004321112345678", wc_chave)
        Assert.Equal(3, tbNota.Rows(0)("cod_status"))
        Assert.Equal("100", tbNota.Rows(0)("codigosefaz"))
        ' The XML link is expected to be named after the access key.
        Assert.EndsWith(wc_chave & ".xml", tbNota.Rows(0)("linkxml").ToString())
        Assert.Empty(mensagens)
    End Sub

End Class
