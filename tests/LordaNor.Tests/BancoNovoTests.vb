' A database made only from 002_LordaNor/db: the screens' loads and saves find the columns, tables, keys and start rows they use.
Imports LordaNor

Public Class BancoNovoTests

    Private Const wn_reg As Integer = 2026570

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = wn_reg
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.stUsuario.cod_tipo = 1
    End Sub

    ' Closes the program's own dialogs while a screen loads or saves; the text of the last one stays in wc_mensagem_corpo.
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

    ' Shows the screen; it must stay open with no message.
    Private Sub abre_sem_mensagem(frm As System.Windows.Forms.Form)
        VariaveisPublicas.wc_mensagem_corpo = ""
        Dim tm = responder_dialogos()
        Try
            frm.Show()
            System.Windows.Forms.Application.DoEvents()
            Assert.True(VariaveisPublicas.wc_mensagem_corpo = "", frm.Name & ": " & VariaveisPublicas.wc_mensagem_corpo)
            Assert.False(frm.IsDisposed, frm.Name)
        Finally
            tm.Stop()
            frm.Dispose()
        End Try
    End Sub

    ' Loads "order by codigo" of tables that had no codigo, and of tables that were missing.
    <Fact>
    Public Sub Cargas_por_codigo_acham_colunas_e_tabelas()
        For Each wc_tabela In {"clientes_configura", "cb_parametros", "valepresenteparametros", "valetrocaparametros", "defeito_texto", "formapagto_dias",
                               "repositorio_nfe_info", "repositorio_nfe_emitente", "mp_pickparametros", "nfce_parametros", "pr_tipo", "valetrocastatus", "venda_pagtocupom"}
            Dim tb As DataTable = WebServiceLocal.carrega_cadastro_padrao(wn_reg, wc_tabela, "codigo")
            Assert.True(tb.Columns.Contains("codigo"), wc_tabela)
        Next
        Dim tbParametros As DataTable = WebServiceLocal.carrega_cadastro_padrao_campos(wn_reg, "parametros", "oportunidade_markup", "codigo", "")
        Assert.Equal(0D, CDec(tbParametros.Rows(0)("oportunidade_markup")))
    End Sub

    ' Screens that read a parameter row or a status list at Rows(0) on load.
    <Fact>
    Public Sub Telas_leem_as_linhas_iniciais()
        abre_sem_mensagem(New frmClientesCampos)
        abre_sem_mensagem(New frmValeTroca)
        abre_sem_mensagem(New frmValePresente)
        abre_sem_mensagem(New frmTransferencias)
        abre_sem_mensagem(New frmCadastroFuncionarios)
    End Sub

    ' The saves of a grade, a WhatsApp instance and a job function leave codigo to the database.
    <Fact>
    Public Sub Cadastros_sem_codigo_gravam()
        Dim wc_sufixo As String = Format(Now, "HHmmss")
        Dim tm = responder_dialogos()
        Try
            VariaveisPublicas.wc_operacao = "I"
            VariaveisPublicas.wl_confirma = False
            Dim frmG As New frmCadastroGradeManutencao
            frmG.Show()
            frmG.txtNome.Text = "GRADE " & wc_sufixo
            frmG.cmdConfirma.PerformClick()
            Assert.True(VariaveisPublicas.wl_confirma, VariaveisPublicas.wc_mensagem_corpo)

            VariaveisPublicas.wl_confirma = False
            Dim frmW As New frmCB_InstanciasWA_Manutencao
            frmW.Show()
            frmW.txtDescricao.Text = "INSTANCIA " & wc_sufixo
            frmW.txtFone.Text = "5511999990000"
            frmW.txtAPI.Text = "CHAVE"
            frmW.cmdConfirma.PerformClick()
            Assert.True(VariaveisPublicas.wl_confirma, VariaveisPublicas.wc_mensagem_corpo)

            VariaveisPublicas.wl_confirma = False
            Dim frmF As New frmFuncFuncoesManutencao
            frmF.Show()
            frmF.txtDescricao.Text = "FUNCAO " & wc_sufixo
            frmF.cmdConfirma.PerformClick()
            Assert.True(VariaveisPublicas.wl_confirma, VariaveisPublicas.wc_mensagem_corpo)
        Finally
            tm.Stop()
        End Try
        Assert.Single(WebServiceLocal.carrega_cadastro_query(wn_reg, "select codigo from grade where nome = 'GRADE " & wc_sufixo & "'").Rows)
        Assert.Single(WebServiceLocal.carrega_cadastro_query(wn_reg, "select codigo from cb_wa where descricao = 'INSTANCIA " & wc_sufixo & "'").Rows)
        Assert.Single(WebServiceLocal.carrega_cadastro_query(wn_reg, "select codigo from func_funcao where descricao = 'FUNCAO " & wc_sufixo & "'").Rows)
    End Sub

    ' A new account group goes after the highest ordem, also when a group without ordem exists (NULLs sort lowest, as in SQL Server).
    <Fact>
    Public Sub Grupo_de_conta_novo_depois_de_grupo_sem_ordem()
        Dim wc_sufixo As String = Format(Now, "HHmmss")
        ' One group with ordem and one without, as other saves leave it.
        For Each wn_ordem In {1, 0}
            Dim tbTabelas As New DataTable, tbCampos As New DataTable
            Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
            Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "insert", "cp_grupo", "", 0)
            Rotinas.tabelas_IUD_inserircampo(tbCampos, "cp_grupo", "descricao", "String", 0, Today, "GRUPO " & wn_ordem & " " & wc_sufixo, 0, False)
            If wn_ordem > 0 Then Rotinas.tabelas_IUD_inserircampo(tbCampos, "cp_grupo", "ordem", "Int", wn_ordem, Today, "", 0, False)
            Assert.True(CBool(WebServiceLocal.atualizar_tabelas_padrao(wn_reg, tbTabelas, tbCampos, "", "", 0).Rows(0)("vf")))
        Next
        Dim wn_maior As Integer = CInt(WebServiceLocal.carrega_cadastro_query(wn_reg, "select max(ordem) as ordem from cp_grupo").Rows(0)("ordem"))

        Dim tb As DataTable = WebServiceLocal.frmCP_GrupoManutencao_UI(wn_reg, 0, "GRUPO NOVO " & wc_sufixo, 1)
        Assert.True(CBool(tb.Rows(0)("vf")), CStr(tb.Rows(0)("mensagem")))
        Assert.Equal(wn_maior + 1, CInt(WebServiceLocal.carrega_cadastro_query(wn_reg, "select ordem from cp_grupo where descricao = 'GRUPO NOVO " & wc_sufixo & "'").Rows(0)("ordem")))
    End Sub

    ' Start values that the code converts: the tax reform phase of the NF-e and a store made by the program (Boa Vista flag, wholesale flag).
    <Fact>
    Public Sub Valores_iniciais_que_o_codigo_converte()
        Dim tbParametros As DataTable = WebServiceLocal.carrega_cadastro_padrao_campos(wn_reg, "parametros", "fase_reforma_tributaria,tipoexportargrid", "codigo", "")
        Dim frmNota As New frmNFE_Emitir
        Try
            Assert.True(frmNota.ativar_reforma(tbParametros.Rows(0)("fase_reforma_tributaria"), 3))
        Finally
            frmNota.Dispose()
        End Try
        Assert.Equal(1, CInt(tbParametros.Rows(0)("tipoexportargrid")))

        Dim tbTabelas As New DataTable, tbCampos As New DataTable
        Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "insert", "loja", "", 0)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "loja", "fantasia", "String", 0, Today, "LOJA FLAGS", 0, False)
        Assert.True(CBool(WebServiceLocal.atualizar_tabelas_padrao(wn_reg, tbTabelas, tbCampos, "", "", 0).Rows(0)("vf")))
        Dim tbLoja As DataTable = WebServiceLocal.carrega_cadastro_query(wn_reg, "select top 1 codigo,boavistaintegrado,atacado_usar from loja where fantasia = 'LOJA FLAGS' order by codigo desc")
        tbTabelas = New DataTable : tbCampos = New DataTable
        Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "delete", "loja", "codigo", CInt(tbLoja.Rows(0)("codigo")))
        WebServiceLocal.atualizar_tabelas_padrao(wn_reg, tbTabelas, tbCampos, "", "", 0)
        Assert.Equal(0, CInt(tbLoja.Rows(0)("boavistaintegrado")))
        Assert.False(CBool(tbLoja.Rows(0)("atacado_usar")))
    End Sub

End Class
