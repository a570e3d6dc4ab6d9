' The main window's user access (Trocar Usuário, Personalizado page, denied options), its grid export setting and its Pedidos chart, through the program's own screens against the SQL Server stand-in.
Imports LordaNor

Public Class AcessoUsuarioTests

    ' Logins the driver types into frmUsuarioSenha1, in order, as "usuario/senha".
    Private ReadOnly wo_logins As New Queue(Of String)
    ' Types of the screens opened while the driver ran (each is closed as soon as it is seen).
    Private ReadOnly wo_abertas As New List(Of String)
    ''' <summary>
    ''' Keeps the forms already closed, so a form still listed in OpenForms while it closes is not
    ''' closed or counted again.
    ''' </summary>
    Private ReadOnly wo_fechadas As New List(Of System.Windows.Forms.Form)
    ''' <summary>
    ''' Empty until a test names screen types, so by default the driver closes no screen.
    ''' </summary>
    Private wo_fechar As String() = {}

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc)
    End Function

    Private Sub autorizar_computador()
        Dim wc_nome As String = System.Windows.Forms.SystemInformation.ComputerName
        ' The machine is registered under its own name and disk serial. Its old row is deleted
        ' first, so reruns replace it.
        sql("delete from computadores where nome='" & wc_nome & "'")
        sql("insert into computadores (nome,serie,autorizado,mensagemestoquemp) values ('" & wc_nome & "','" & Rotinas.serial_hd() & "',1,1)")
        ' A controle row is inserted only when the table is empty, with the same client code the
        ' constructor sets.
        If sql("select codigo from controle").Rows.Count = 0 Then
            sql("insert into controle (codigocliente,registro,licenca,serie) values (2026570,'2026570','','')")
        End If
    End Sub

    ' An active user of type 30 (the access screens list the types from 20 to 60), password 9999.
    Private Function novo_usuario(ByRef wc_nome As String) As Integer
        If sql("select codigo from usuario_tipo where codigo=30").Rows.Count = 0 Then sql("insert into usuario_tipo (codigo,descricao) values (30,'GERENTE')")
        ' wc_nome is ByRef, so the caller gets the login name; the millisecond stamp keeps it
        ' unique.
        wc_nome = "AC" & Format(Now, "HHmmssfff")
        sql("insert into usuario (descricao,senha,ativo,ativoloja,cod_tipo,cod_loja) values ('" & wc_nome & "','',1,1,30,1)")
        Dim wn_codigo As Integer = sql("select max(codigo) as codigo from usuario").Rows(0)("codigo")
        ' The password is written only after the insert because the second argument to criptografa
        ' is built from the new code through strzeron(wn_codigo, 4).
        sql("update usuario set senha='" & Senhas.criptografa("9999", strzeron(wn_codigo, 4)) & "' where codigo=" & wn_codigo)
        Return wn_codigo
    End Function

    ' Answers the program's dialogs: the login with the next queued user, Sim/Ok to the others,
    ' and closes the screens named in wo_fechar, noting that they opened.
    Private Function dirigir() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    ' Hidden or disposed forms are skipped, so a form that is
                                    ' closing or not yet shown is left alone.
                                    If frm.IsDisposed OrElse Not frm.Visible Then Continue For
                                    ' A login prompt that arrives while the queue is empty matches
                                    ' none of the branches and stays open until an entry is
                                    ' queued.
                                    If TypeOf frm Is frmUsuarioSenha1 AndAlso wo_logins.Count > 0 Then
                                        ' Splitting on "/" gives the user and the password, for
                                        ' example "ADMIN/1234" becomes "ADMIN" and "1234".
                                        Dim wc_login() As String = wo_logins.Dequeue().Split("/"c)
                                        CType(frm, frmUsuarioSenha1).txtUsuario.Text = wc_login(0)
                                        CType(frm, frmUsuarioSenha1).txtSenha.Text = wc_login(1)
                                        CType(frm, frmUsuarioSenha1).cmdConfirma.PerformClick()
                                    ElseIf TypeOf frm Is frmConfirma Then
                                        CType(frm, frmConfirma).cmdSim.PerformClick()
                                    ElseIf TypeOf frm Is frmMensagem Then
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    ElseIf wo_fechar.Contains(frm.GetType().Name) AndAlso frm.IsHandleCreated AndAlso Not wo_fechadas.Contains(frm) Then
                                        wo_fechadas.Add(frm)
                                        wo_abertas.Add(frm.GetType().Name)
                                        frm.Close()
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' The program's start: the main window opens and its Load asks for the login.
    Private Function iniciar(wc_login As String) As frmInicial
        ' The login is queued before Show because the prompt appears during the main window's
        ' Load.
        wo_logins.Enqueue(wc_login)
        Dim ini As frmInicial = LordaNor.My.MyProject.Forms.frmInicial
        ini.Show()
        System.Windows.Forms.Application.DoEvents()
        Return ini
    End Function

    ' A click on a link of a navigation bar.
    Private Sub clicar(item As DevExpress.XtraNavBar.NavBarItem)
        ' Invokes the item's non-public instance method Clicar by reflection, passing its first
        ' link. Links(0) requires the item to be placed in at least one group.
        item.GetType().GetMethod("Clicar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {item.Links(0)})
    End Sub

    Private Sub focar(gv As DevExpress.XtraGrid.Views.Grid.GridView, wc_campo As String, valor As Object)
        For wn_h As Integer = 0 To gv.RowCount - 1
            ' Equals compares boxed values, so the value passed must have the column's exact type.
            If gv.GetDataRow(wn_h)(wc_campo).Equals(valor) Then
                gv.FocusedRowHandle = wn_h
                Exit Sub
            End If
        Next
        Throw New Exception("linha não encontrada: " & wc_campo & "=" & valor.ToString)
    End Sub

    <Fact>
    Public Sub Trocar_usuario_aplica_os_direitos_do_novo_usuario_e_os_do_admin_na_volta()
        autorizar_computador()
        Dim wc_usuario As String = ""
        Dim wn_usuario As Integer = novo_usuario(wc_usuario)
        ' Lojas (Tag 410113) is denied to the user.
        sql("insert into acesso_usuario_opcao (cod_opcao,cod_usuario) values (410113," & wn_usuario & ")")

        Dim tm = dirigir()
        ' The administrator login gives the title "LordaNor - ADMIN", and the item that will be
        ' denied to the user is enabled.
        Dim ini As frmInicial = iniciar("ADMIN/1234")
        Try
            Assert.Equal("LordaNor - ADMIN", ini.Text)
            Assert.True(ini.BarButtonItem13.Enabled)

            ' The user's login is queued before the logout because cmdLogout brings the login
            ' prompt back. Afterwards the title names the user, the denied item 13 is disabled and
            ' item 16 stays enabled.
            wo_logins.Enqueue(wc_usuario & "/9999")
            ini.cmdLogout.PerformClick()
            Assert.Equal("LordaNor - " & wc_usuario, ini.Text)
            Assert.False(ini.BarButtonItem13.Enabled)
            Assert.True(ini.BarButtonItem16.Enabled)

            ' Logging back in as ADMIN must enable item 13 again, so a denial does not carry over
            ' from the previous user.
            wo_logins.Enqueue("ADMIN/1234")
            ini.cmdLogout.PerformClick()
            Assert.Equal("LordaNor - ADMIN", ini.Text)
            Assert.True(ini.BarButtonItem13.Enabled)
        Finally
            tm.Stop()
            ini.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Menu_personalizado_atribuido_aparece_na_entrada_do_usuario_e_abre_as_telas()
        autorizar_computador()
        Dim wc_usuario As String = ""
        Dim wn_usuario As Integer = novo_usuario(wc_usuario)
        ' The two fixed menu codes are deleted and recreated so reruns start from the same rows.
        sql("delete from acesso_principal where codigo in (410113,410118)")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (410113,'SISTEMA - LOJAS','SISTEMA')")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (410118,'SISTEMA - TIPO DE DOCUMENTO DIGITAL','SISTEMA')")
        Dim wc_menu As String = "MENU " & Format(Now, "HHmmssfff")

        Dim tm = dirigir()
        Dim frm As New frmMenuPersonalizado
        Try
            frm.Show()
            ' The menu is created and saved through the navigation links, then assigned through
            ' navAtribuir to the user focused in GridView3.
            clicar(frm.navNovo)
            frm.txtDescricao.Text = wc_menu
            frm.tbOpcoes.Select("codigo=410113")(0)("marcado") = True
            frm.tbOpcoes.Select("codigo=410118")(0)("marcado") = True
            clicar(frm.navSalvar)
            Assert.Single(frm.tbMenu.Select("descricao='" & wc_menu & "'"))

            focar(frm.GridView3, "codigo", wn_usuario)
            clicar(frm.navAtribuir)
            Assert.Equal(wc_menu, frm.tbUsuario.Select("codigo=" & wn_usuario)(0)("menu"))
        Finally
            frm.Dispose()
        End Try

        ' The driver closes these two screens as soon as they appear and records their type names.
        ' That way the menu clicks can be checked without leaving windows open.
        wo_fechar = {"frmLojas", "frmTipoDocDigital"}
        Dim ini As frmInicial = iniciar(wc_usuario & "/9999")
        Try
            ' The user's personalized page group should list exactly the two assigned items, in
            ' this order.
            Dim wo_itens = ini.RibbonPageGroup42.ItemLinks.Select(Function(l) l.Item).ToList()
            Assert.Equal({"Lojas", "Tipo de Documento Digital Contas à Pagar"}, wo_itens.Select(Function(i) i.Caption).ToArray())

            For Each item In wo_itens
                item.PerformClick()
            Next
            ' wo_abertas is filled in the order the screens appeared, which follows the click
            ' order.
            Assert.Equal({"frmLojas", "frmTipoDocDigital"}, wo_abertas.ToArray())
        Finally
            tm.Stop()
            ini.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Opcao_bloqueada_fica_desabilitada_na_proxima_entrada_do_usuario()
        autorizar_computador()
        Dim wc_usuario As String = ""
        Dim wn_usuario As Integer = novo_usuario(wc_usuario)
        sql("delete from acesso_principal where codigo=990801")
        ' The option codes are text here, unlike the menu code. The same two codes are deleted
        ' first so reruns can insert them again.
        sql("delete from acesso_opcao where codigo in ('410116','410118')")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990801,'SISTEMA - COMUNICAÇÃO','SISTEMA')")
        sql("insert into acesso_opcao (codigo,cod_principal,descricao) values ('410116',990801,'STATUS DA COMUNICAÇÃO COM LOJAS')")
        sql("insert into acesso_opcao (codigo,cod_principal,descricao) values ('410118',990801,'TIPO DE DOCUMENTO DIGITAL')")
        sql("insert into acesso_usuario_principal (cod_principal,cod_usuario) values (990801," & wn_usuario & ")")

        Dim tm = dirigir()
        ' The administrator type, so the access screens open without the per-user button list.
        stUsuario.cod_tipo = 1
        Dim pai = LordaNor.My.MyProject.Forms.frmControleAcesso
        Dim frm As New frmControleAcessoOpcao
        Try
            pai.Show()
            focar(pai.GridView1, "codigo", wn_usuario)
            frm.Show()
            Assert.Equal(990801, CInt(frm.cboPrincipal.EditValue))
            ' Marking 410116 denies that option. At the user's next login BarButtonItem16 should
            ' be disabled and BarButtonItem18 left enabled.
            frm.tbOpcao.Select("codigo='410116'")(0)("marcado") = True
            frm.cmdConfirma.PerformClick()
        Finally
            frm.Dispose()
            pai.Dispose()
        End Try

        Dim ini As frmInicial = iniciar(wc_usuario & "/9999")
        Try
            Assert.False(ini.BarButtonItem16.Enabled)
            Assert.True(ini.BarButtonItem18.Enabled)
        Finally
            tm.Stop()
            ini.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo_de_exportacao_das_grades_carregado_dos_parametros_na_entrada()
        autorizar_computador()
        ' The previous value is saved and written back in Finally, as NULL when it was DBNull.
        Dim wn_anterior As Object = sql("select tipoexportargrid from parametros").Rows(0)(0)
        sql("update parametros set tipoexportargrid=2")
        ' Reset to 0 so that a 2 afterwards can only have come from the parameters.
        stFormulario.TipoExportarGrid = 0
        Try
            Using frm As New frmInicial
                ' carregar_dataset is called on a new form that is never shown. It must return
                ' True and copy tipoexportargrid into stFormulario.
                Assert.True(frm.carregar_dataset())
            End Using
            Assert.Equal(2, stFormulario.TipoExportarGrid)
        Finally
            sql("update parametros set tipoexportargrid=" & If(IsDBNull(wn_anterior), "NULL", wn_anterior.ToString))
        End Try
    End Sub

    <Fact>
    Public Sub Grafico_pedidos_mostra_as_etapas_e_o_clique_abre_os_pedidos_da_etapa()
        autorizar_computador()
        ' One order in transit (status 8) gives the EM TRÂNSITO stage; the order list needs a default virtual store.
        sql("update mp_parametros set cod_lojavirtual=1 where cod_lojavirtual is null")
        ' Only null settings are filled, so values already present are kept.
        sql("update mp_parametros set campo_originalid=1 where campo_originalid is null")
        sql("insert into mp_pedido (cod_canal, cod_status, cod_lojaacao, fnome, dtcompra, vltotal) values (71, 8, 1, 'GRAFICO', '" & Format(Today, "yyyy-MM-dd") & "', 10)")

        wo_fechar = {"frmMP_Pedidos"}
        Dim tm = dirigir()
        Dim ini As frmInicial = iniciar("ADMIN/1234")
        Try
            ini.cmdRefreshMP.PerformClick()
            ini.ChartControl1.Refresh()
            Dim wn_y As Integer = -1
            ' Hit-tests the chart at x = 10, one pixel row at a time from the top, until a series
            ' point argued "EM TRÂNSITO" is found. If none is found wn_y stays -1, which the
            ' assertion rejects.
            For y As Integer = 0 To ini.ChartControl1.Height - 1
                Dim hit = ini.ChartControl1.CalcHitInfo(New System.Drawing.Point(10, y))
                If hit.SeriesPoint IsNot Nothing AndAlso hit.SeriesPoint.Argument.ToString = "EM TRÂNSITO" Then wn_y = y : Exit For
            Next
            Assert.NotEqual(-1, wn_y)

            ' The screen cursor is moved onto the found point, and then the protected
            ' Control.OnClick is invoked by reflection to raise Click on the chart.
            System.Windows.Forms.Cursor.Position = ini.ChartControl1.PointToScreen(New System.Drawing.Point(10, wn_y))
            ' Reset to 0 so the expected 3 after the click can only come from the click.
            stMarketPlace.consultagrupos = 0
            GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ini.ChartControl1, {EventArgs.Empty})
            Assert.Equal(3, stMarketPlace.consultagrupos)
            Assert.Equal({"frmMP_Pedidos"}, wo_abertas.ToArray())
        Finally
            tm.Stop()
            ini.Dispose()
        End Try
    End Sub

End Class
