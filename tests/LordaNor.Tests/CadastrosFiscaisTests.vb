' The fiscal registers that the SPED and marketplace note screens read (CFOP, the issuer's tax regime), made through their own screens from the ribbon, and the marketplace notes list, against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

Public Class CadastrosFiscaisTests

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.cod_tipo = 1
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.stUsuario.cod_loja = 0
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    Private Function consulta(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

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

    ' The CFOP item opens the register in its register mode; a new CFOP starts from the screen's defaults and is stored.
    <Fact>
    Public Sub CFOP_incluida_pela_ribbon()
        Dim wn_cfop As Integer = 5101
        consulta("delete from nfe_cfop where codigo=" & wn_cfop)
        Dim wl_registro As Boolean = False
        Dim wo_basesimples As Object = Nothing
        Dim lin() As DataRow = {}
        pela_ribbon("BarButtonItem317", Sub(f)
                                            If TypeOf f Is frmNFE_cfop Then
                                                Dim frm = CType(f, frmNFE_cfop)
                                                wl_registro = frm.navIncluir.Visible And Not frm.navSelecionar.Visible
                                                botao(frm, "Incluir").PerformClick()
                                                lin = frm.tbCFOP.Select("codigo=" & wn_cfop)
                                            ElseIf TypeOf f Is frmNFE_cfopmanutencao Then
                                                Dim frm = CType(f, frmNFE_cfopmanutencao)
                                                wo_basesimples = frm.optBaseSimplesICMS.EditValue
                                                frm.spCFOP.Value = wn_cfop
                                                frm.txtDescricao.Text = "VENDA PRODUCAO"
                                                frm.txtNatureza.Text = "VENDA"
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_registro)
        Assert.Equal(2, CInt(wo_basesimples))
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim tb As DataTable = consulta("select optbasesimplesicms, opticmstabelanormal from nfe_cfop where codigo=" & wn_cfop)
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal(2, CInt(tb.Rows(0)("optbasesimplesicms")))
        ' The list keeps the saved row with all its columns, the sub-regime ICMS table option too.
        Assert.Equal(1, CInt(lin(0)("opticmstabelasub")))
    End Sub

    ' The issuer screen saves the normal tax regime, and the SPED notes screen then lists the store.
    <Fact>
    Public Sub Emissor_no_regime_normal_entra_no_Sped()
        consulta("update loja set regime_tributario='' where codigo=1")
        pela_ribbon("BarButtonItem120", Sub(f)
                                            If TypeOf f Is frmNFE_emissorlista Then
                                                Dim frm = CType(f, frmNFE_emissorlista)
                                                frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                                botao(frm, "Alterar").PerformClick()
                                            ElseIf TypeOf f Is frmNFE_emissornovo Then
                                                Dim frm = CType(f, frmNFE_emissornovo)
                                                frm.cmbRegime.EditValue = 3
                                                frm.txtcfop.Text = "5102"
                                                frm.txticms_cst.Text = "00"
                                                frm.txtpis_cst.Text = "01"
                                                frm.txtcofins_cst.Text = "01"
                                                frm.cmdSalvar.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(3, CInt(consulta("select cod_regime from loja where codigo=1").Rows(0)(0)))
        Using frm As New frmSpedNotasEmitidas
            Assert.True(frm.carrega_dataset())
            Assert.Equal(1, CType(frm.LojaBindingSource.DataSource, DataTable).Select("codigo=1").Length)
        End Using
    End Sub

    ' Any other regime (Simples) takes the store out of the SPED list.
    <Fact>
    Public Sub Emissor_no_Simples_fica_fora_do_Sped()
        consulta("insert into loja (fantasia, razao, ativo) values ('LOJA SIMPLES', 'LOJA SIMPLES', 0)")
        Dim wn_loja As Integer = consulta("select max(codigo) from loja").Rows(0)(0)
        Dim tb As New DataTable("envioloja")
        tb.Columns.Add("cod_regime", GetType(Integer))
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Rows.Add(1, wn_loja)
        Dim tbdetalhe As New DataTable("enviodetalhe")
        tbdetalhe.Columns.Add("cod_loja", GetType(Integer))
        tbdetalhe.Columns.Add("estacao", GetType(String))
        tbdetalhe.Columns.Add("cod_lojaesquema", GetType(Integer))
        Assert.True(CBool(WebServiceLocal.frmNFE_AtualizarEmissor(wn_wregcliente, tb, tbdetalhe).Rows(0)("vf")))
        Assert.Equal("S", consulta("select regime_tributario from loja where codigo=" & wn_loja).Rows(0)(0))
    End Sub

    ' The marketplace notes list works out each note's rate difference and poverty fund from its state's ICMS rates.
    <Fact>
    Public Sub Notas_do_marketplace_com_a_diferenca_de_aliquota()
        Dim wn_cfop As Integer = 6108
        If consulta("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then consulta("insert into nfe_cfop (codigo, descricao, natureza) values (" & wn_cfop & ", 'VENDA NAO CONTRIBUINTE', 'VENDA')")
        If consulta("select codigo from nfe_estados where sigla='MG'").Rows.Count = 0 Then consulta("insert into nfe_estados (codigo, sigla, icms, icmslocal, icmsinter, fcp) values (9031, 'MG', 18, 18, 12, 2)")
        Dim wc_cliente As String = "CLIENTE MP " & Format(Now, "HHmmssfff")
        consulta("insert into nfe_cabec (nota, cod_status, cod_emissor, cod_cfop, tot_nota, dtemissao, d_estado, d_codpessoa, d_razaonfe) values (1, 3, 1, " & wn_cfop & ", 1000, '" & Format(Today, "yyyy-MM-dd") & "', 'MG', 1, '" & wc_cliente & "')")
        Using frm As New frmMP_ConsultaNotas
            frm.Show()
            frm.radioCFOP.EditValue = 1
            frm.LookUpEdit1.EditValue = wn_cfop
            Assert.True(frm.filtrar_notas())
            Dim lin = CType(frm.NfecabecBindingSource.DataSource, DataTable).Select("d_razaonfe='" & wc_cliente & "'")
            Assert.Equal(60D, CDec(lin(0)("valorinterfcp")))
            Assert.Equal(80D, CDec(lin(0)("valordif")))
        End Using
    End Sub
End Class
