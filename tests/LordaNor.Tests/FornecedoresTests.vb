' Suppliers: a supplier saved through its screen with an address.
Imports System.Windows.Forms
Imports LordaNor

Public Class FornecedoresTests

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
        VariaveisPublicas.wc_cnWebVelmerex = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/admservicenv.asmx"
    End Sub

    Private Function consulta(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    Private Function carregando() As Boolean
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod().Name = "OnLoad")
    End Function

    ' Clicks the ribbon item; each modal screen that opens goes once to wp_tela, messages are answered and kept.
    Private wl_mensagens As New List(Of String)
    Private wl_vistas As New List(Of Form)
    Private wp_atual As Action(Of Form)

    Private Sub pela_ribbon(wc_item As String, wp_tela As Action(Of Form))
        wl_vistas.Clear()
        wp_atual = wp_tela
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, AddressOf responder
            tm.Start()
            Using frm As New frmInicial
                GetType(frmInicial).GetMethod(wc_item & "_ItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
            End Using
        End Using
    End Sub

    Private Sub responder(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is frmConfirma Then
                CType(f, frmConfirma).cmdSim.PerformClick()
            ElseIf TypeOf f Is frmMensagem Then
                wl_mensagens.Add(wc_mensagem_corpo)
                CType(f, frmMensagem).cmdOk.PerformClick()
            ElseIf f.Modal AndAlso f.Visible AndAlso Not wl_vistas.Contains(f) AndAlso Not TypeOf f Is frmAguardando AndAlso Not carregando() Then
                wl_vistas.Add(f)
                f.BeginInvoke(New Action(Sub()
                                             wp_atual(f)
                                             If Not f.IsDisposed Then f.Dispose()
                                         End Sub))
            End If
        Next
    End Sub

    Private Function botao(pai As Control, wc_texto As String) As Button
        For Each c As Control In pai.Controls
            If TypeOf c Is Button AndAlso c.Text = wc_texto Then Return c
            Dim b = botao(c, wc_texto)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Fornecedor_novo_salvo_com_endereco()
        Dim wc_nome As String = "FORN END " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem211", Sub(f)
                                            If TypeOf f Is frmFornecedor Then
                                                botao(f, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmFornecedorManutencao Then
                                                Dim frm = CType(f, frmFornecedorManutencao)
                                                frm.txtFantasia.Text = wc_nome
                                                frm.txtRazao.Text = wc_nome
                                                frm.cmdEndIncluir.PerformClick()
                                                frm.cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmEndereco Then
                                                Dim frm = CType(f, frmEndereco)
                                                frm.txtIE.Text = "ISENTO"
                                                frm.txtCEP.Text = "01310-100"
                                                frm.txtLogradouro.Text = "PAULISTA"
                                                frm.txtNumero.Text = "1000"
                                                frm.txtBairro.Text = "BELA VISTA"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal("RUA PAULISTA 1000", consulta("select linha1 from fornecedor_endereco inner join fornecedor on fornecedor_endereco.cod_fornecedor=fornecedor.codigo where fantasia='" & wc_nome & "'").Rows(0)("linha1").ToString)
    End Sub

End Class
