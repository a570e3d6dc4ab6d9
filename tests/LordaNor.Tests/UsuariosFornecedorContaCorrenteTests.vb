' Users, suppliers and the current account, through their screens' own load and save code against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' It does not derive from TesteRibbon, so the constructor sets the globals itself. xUnit creates a
''' new instance for each test, so the constructor runs before every one.
''' </summary>
Public Class UsuariosFornecedorContaCorrenteTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        ' The same number is passed as the first argument of every WebServiceLocal call below.
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ' Answers Sim/Ok to the program's own dialogs while a command runs.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    <Fact>
    Public Sub Lista_de_usuarios_mostra_usuario_novo()
        ' An empty store list with only the codigo column, so the new user is given no store.
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        Dim wc_nome As String = "USUNOVO" & Format(Now, "HHmmss")
        Dim tbRet As DataTable = WebServiceLocal.frmUsuarioNovo_Gravar_I(2026570, wc_nome, 20, 0, tbLojas)
        ' vf in the first row tells whether the save worked; mensagem is shown when it did not.
        Assert.True(tbRet.Rows(0)("vf"), tbRet.Rows(0)("mensagem").ToString)

        Dim frm As New frmUsuarios
        frm.Show()
        Try
            ' The filter quotes the name, which holds only letters and digits.
            Dim linhas = frm.tbusuario.Select("descricao='" & wc_nome & "'")
            Assert.Single(linhas)
            ' The administrator type never shows in the list.
            Assert.Empty(frm.tbusuario.Select("cod_tipo=1"))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Fornecedor_novo_gravado_e_listado()
        Dim wc_fantasia As String = "FORN NOVO " & Format(Now, "HHmmss")
        stFornecedor.codigo = 0
        stFornecedor.operacao = "I"
        stFornecedor.mostrarbotaosalvar = True
        stFornecedor.confirma = False
        Dim tm = responder_dialogos()
        Dim frmM As New frmFornecedorManutencao
        Try
            frmM.Show()
            ' Razão is left empty, which the check on razao below relies on.
            frmM.txtFantasia.Text = wc_fantasia
            frmM.txtContato.Text = "CONTATO"
            frmM.cmdConfirma.PerformClick()
        Finally
            ' Stopped in Finally, so the timer does not keep clicking on later forms even when the
            ' save throws.
            tm.Stop()
            frmM.Dispose()
        End Try
        Assert.True(stFornecedor.confirma)
        ' The save writes the new code back into stFornecedor.codigo, which is used below to find
        ' the row.
        Assert.True(stFornecedor.codigo > 0)

        ' These flags of the shared structure are cleared before the list screen opens.
        stFornecedor.pedidocompra = False
        stFornecedor.somenteselecionar = False
        stFornecedor.permitirindefinido = False
        Dim frm As New frmFornecedor
        frm.Show()
        Try
            Dim linhas = frm.tbFornecedor.Select("codigo=" & stFornecedor.codigo)
            Assert.Single(linhas)
            Assert.Equal(wc_fantasia, linhas(0)("fantasia"))
            ' The name defaults to the trade name when left empty.
            Assert.Equal(wc_fantasia, linhas(0)("razao"))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Lancamentos_avulsos_levam_o_saldo_adiante()
        ' max(codigo) is null when cp_contacorrente is empty; account 1 is then created so the
        ' test has an account to post to.
        Dim tbConta = WebServiceLocal.carrega_cadastro_query(2026570, "select max(codigo) as codigo from cp_contacorrente")
        Dim wn_conta As Integer
        If IsDBNull(tbConta.Rows(0)("codigo")) Then
            WebServiceLocal.carrega_cadastro_query(2026570, "insert into cp_contacorrente (codigo, descricao) values (1, 'CONTA AVULSA')")
            wn_conta = 1
        Else
            wn_conta = tbConta.Rows(0)("codigo")
        End If
        ' The balance is the saldo of the last extrato row returned for the account, or 0 when
        ' there is none.
        Dim saldo = Function() As Decimal
                        Dim tb = WebServiceLocal.carrega_cadastro_padrao_int(2026570, "cp_extrato", "codigo", "cod_cc", wn_conta)
                        Return If(tb.Rows.Count = 0, 0D, CDec(tb.Rows(tb.Rows.Count - 1)("saldo")))
                    End Function
        Dim wn_inicial As Decimal = saldo()
        Assert.True(WebServiceLocal.frmContaCorrente_Lancar(2026570, wn_conta, "CREDITO AVULSO", "C", 100, 1).Rows(0)("vf"))
        Assert.True(WebServiceLocal.frmContaCorrente_Lancar(2026570, wn_conta, "DEBITO AVULSO", "D", 30, 1).Rows(0)("vf"))
        ' A credit of 100 and a debit of 30 move the balance by 70, for example from 500 to 570.
        Assert.Equal(wn_inicial + 70D, saldo())
    End Sub

End Class
