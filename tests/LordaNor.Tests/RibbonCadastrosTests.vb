' Screens opened from the main window's ribbon in their register mode, and their main command, through their own code against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

Public Class RibbonCadastrosTests

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    Private Function consulta(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    ' True while a screen's Load is still running: its wait window pumps messages, and a screen closed then cannot be shown.
    Private Function carregando() As Boolean
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod().Name = "OnLoad")
    End Function

    ' Clicks the ribbon item of the main window; every modal screen that opens goes once to wp_tela (which closes it),
    ' the program's messages are answered Sim/Ok and their text kept in wl_mensagens.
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
                Dim wm = GetType(frmInicial).GetMethod(wc_item & "_ItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                wm.Invoke(frm, {Nothing, Nothing})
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
                ' Run from the message loop, so the timer goes on answering the dialogs the screen opens.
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
    Public Sub Fornecedor_incluido_pela_ribbon()
        Dim wc_nome As String = "FORN RIBBON " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        pela_ribbon("BarButtonItem211", Sub(f)
                                            If TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                wl_registro = frm.navIncluir.Visible And frm.navAlterar.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmFornecedorManutencao Then
                                                Dim frm = CType(f, frmFornecedorManutencao)
                                                frm.txtFantasia.Text = wc_nome
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal(1, consulta("select codigo from fornecedor where fantasia='" & wc_nome & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Marca_incluida_pela_ribbon()
        Dim wc_nome As String = "MARCA " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        pela_ribbon("BarButtonItem213", Sub(f)
                                            If TypeOf f Is frmMarcas Then
                                                Dim frm = CType(f, frmMarcas)
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmMarcasManutencao Then
                                                CType(f, frmMarcasManutencao).txtDescricao.Text = wc_nome
                                                CType(f, frmMarcasManutencao).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal(1, consulta("select codigo from marca where descricao='" & wc_nome & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Categoria_incluida_pela_ribbon()
        VariaveisPublicas.wc_cnWebVelmerex = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/admservicenv.asmx"
        Dim wc_nome As String = "CATEGORIA " & Format(Now, "HHmmssfff")
        Dim wl_registro As Boolean = False
        pela_ribbon("BarButtonItem214", Sub(f)
                                            If TypeOf f Is frmCategorias Then
                                                Dim frm = CType(f, frmCategorias)
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmCategoriasManutencao Then
                                                Dim frm = CType(f, frmCategoriasManutencao)
                                                frm.txtDescricao.Text = wc_nome
                                                frm.CalcEdit1.Value = 13.45
                                                frm.txtNCM.Text = "64039990"
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal("64039990", consulta("select ncmpadrao from categoria where descricao='" & wc_nome & "'").Rows(0)("ncmpadrao").ToString)
    End Sub

    <Fact>
    Public Sub Usuario_incluido_pela_lista_de_usuarios()
        Dim wc_nome As String = "USU" & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem20", Sub(f)
                                           If TypeOf f Is frmUsuarios Then
                                               botao(f, "Incluir").PerformClick()
                                           ElseIf TypeOf f Is frmUsuariosNovo Then
                                               Dim frm = CType(f, frmUsuariosNovo)
                                               frm.txtNome.Text = wc_nome
                                               frm.LookUpEdit1.EditValue = 2
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal(2, CInt(consulta("select cod_tipo from usuario where descricao='" & wc_nome & "'").Rows(0)("cod_tipo")))
    End Sub

End Class
