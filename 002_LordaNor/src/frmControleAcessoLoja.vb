' Lets the user edit, for each menu option and each button, which user type may use it. Options
' are set separately for machine types 3, 4 and 5. On load the form reads five tables, either
' directly or through the SOAP retaguarda service depending on wc_tipoacesso. It then merges the
' stored access rows into the option and button lists as extra columns, with -1 meaning no stored
' setting. Saving turns every value other than -1 back into rows, sends two tables to the matching
' save routine, and closes the form on success.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar

Public Class frmControleAcessoLoja
    ''' <summary>
    ''' These tables are Public so other forms can reach them; tbListaOpcoes is bound to the grid
    ''' through AcessolistaopcoesBindingSource.
    ''' </summary>
    Public tbListaOpcoes As New DataTable
    Public tbListaBotoes As New DataTable
    Public tbTipoUsuario As New DataTable
    ''' <summary>
    ''' Stored access rows, read only to fill the extra columns of the two list tables.
    ''' </summary>
    Dim tbAcessoOpcoes As New DataTable
    Dim tbAcessoBotao As New DataTable

    Private Sub frmControleAcessoLoja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' carrega tbAcessoOpcoes,tbListaBotoes,tbTipoUsuario e tbAcessoOpcoes
        wl_confirma = False

        ' On any load failure the form is disposed before it is shown.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If

        preencher_acesso()

    End Sub

    Public Function carrega_datasets() As Boolean
        ' Each table is then replaced by the one the loader returns, so these clears only empty
        ' the previous instances.
        tbListaOpcoes.Rows.Clear()
        tbListaBotoes.Rows.Clear()
        tbTipoUsuario.Rows.Clear()
        tbAcessoOpcoes.Rows.Clear()
        tbAcessoBotao.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' In SQL Server cast('' as int) yields 0, giving integer placeholder columns that
                ' preencher_acesso overwrites. The button query leaves out guia 10, opcao 120,
                ' botao 70, so that button is never listed or saved.
                tbListaOpcoes = carrega_cadastro_query(wn_wregcliente, "select cast('' as int) as maquina_adm,cast('' as int) as maquina_caixa,cast('' as int) as maquina_pdv,* from acesso_listaopcoes order by guia,opcao")
                tbListaBotoes = carrega_cadastro_query(wn_wregcliente, "select cast('' as int) as tipoacessogeral,* from acesso_listabotoes where not (guia=10 and opcao=120 and botao=70) order by guia,opcao")
                tbTipoUsuario = carrega_cadastro_padrao(wn_wregcliente, "usuario_tipo", "codigo")
                tbAcessoOpcoes = carrega_cadastro_padrao(wn_wregcliente, "acesso_opcoes", "codigo")
                tbAcessoBotao = carrega_cadastro_padrao(wn_wregcliente, "acesso_botao", "codigo")
            Else
                ' The new client is discarded at once and replaced by the one criar_obj_web(0)
                ' returns.
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ws = criar_obj_web(0)
                tbListaOpcoes = ws.carrega_cadastro_query(wn_wregcliente, "select cast('' as int) as maquina_adm,cast('' as int) as maquina_caixa,cast('' as int) as maquina_pdv,* from acesso_listaopcoes order by guia,opcao")
                tbListaBotoes = ws.carrega_cadastro_query(wn_wregcliente, "select cast('' as int) as tipoacessogeral,* from acesso_listabotoes where not (guia=10 and opcao=120 and botao=70) order by guia,opcao")
                tbTipoUsuario = ws.carrega_cadastro_padrao(wn_wregcliente, "usuario_tipo", "codigo")
                tbAcessoOpcoes = ws.carrega_cadastro_padrao(wn_wregcliente, "acesso_opcoes", "codigo")
                tbAcessoBotao = ws.carrega_cadastro_padrao(wn_wregcliente, "acesso_botao", "codigo")
            End If
            fechar_aguardando()
            ' If any of the five tables comes back empty, loading fails, including when no access
            ' rows are stored at all.
            If tb_Vazia(tbListaOpcoes) Or tb_Vazia(tbListaBotoes) Or tb_Vazia(tbTipoUsuario) Or tb_Vazia(tbAcessoOpcoes) Or tb_Vazia(tbAcessoBotao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Two extra user types are appended so the lookup can show codes 0 and -1. Because -1
            ' is also the "no setting" marker, choosing "LIBERADO SEM SENHA" means no row is saved
            ' for that entry.
            tbTipoUsuario.Rows.Add()
            tbTipoUsuario.Rows(tbTipoUsuario.Rows.Count - 1)("codigo") = 0
            tbTipoUsuario.Rows(tbTipoUsuario.Rows.Count - 1)("descricao") = "SEM ACESSO"

            tbTipoUsuario.Rows.Add()
            tbTipoUsuario.Rows(tbTipoUsuario.Rows.Count - 1)("codigo") = -1
            tbTipoUsuario.Rows(tbTipoUsuario.Rows.Count - 1)("descricao") = "LIBERADO SEM SENHA"

            ' Binding happens after the loads because each load returns a new table object.
            AcessolistaopcoesBindingSource.DataSource = tbListaOpcoes
            UsuariotipoBindingSource.DataSource = tbTipoUsuario

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Every option starts at -1 and is then matched against every stored row, with tipomaquina
    ''' choosing the column. Other tipomaquina values are ignored, and for duplicate rows the last
    ''' one wins. Example: guia 2, opcao 15 with stored rows (3, tipoacesso 1) and (5, tipoacesso 2)
    ''' gives adm 1, caixa -1, pdv 2.
    ''' </summary>
    Public Function preencher_acesso() As Boolean
        Dim li, ls, li1, ls1 As Integer

        ls = tbListaOpcoes.Rows.Count - 1
        For li = 0 To ls
            With tbListaOpcoes.Rows(li)
                .Item("maquina_adm") = -1
                .Item("maquina_caixa") = -1
                .Item("maquina_pdv") = -1
                ls1 = tbAcessoOpcoes.Rows.Count - 1
                For li1 = 0 To ls1
                    If (.Item("guia") = tbAcessoOpcoes.Rows(li1)("guia")) And (.Item("opcao") = tbAcessoOpcoes.Rows(li1)("opcao")) Then
                        Select Case tbAcessoOpcoes.Rows(li1)("tipomaquina")
                            Case 3
                                .Item("maquina_adm") = tbAcessoOpcoes.Rows(li1)("tipoacesso")
                            Case 4
                                .Item("maquina_caixa") = tbAcessoOpcoes.Rows(li1)("tipoacesso")
                            Case 5
                                .Item("maquina_pdv") = tbAcessoOpcoes.Rows(li1)("tipoacesso")
                        End Select
                    End If
                Next
            End With
        Next

        ' Buttons match on guia, opcao and botao together and carry only one access value, with no
        ' split by machine type.
        ls = tbListaBotoes.Rows.Count - 1
        For li = 0 To ls
            With tbListaBotoes.Rows(li)
                .Item("tipoacessogeral") = -1
                ls1 = tbAcessoBotao.Rows.Count - 1
                For li1 = 0 To ls1
                    If (.Item("guia") = tbAcessoBotao.Rows(li1)("guia")) And (.Item("opcao") = tbAcessoBotao.Rows(li1)("opcao")) And (.Item("botao") = tbAcessoBotao.Rows(li1)("botao")) Then
                        .Item("tipoacessogeral") = tbAcessoBotao.Rows(li1)("tipoacesso")
                    End If
                Next
            End With
        Next

        Return True

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Saving is refused unless something has set wl_confirma since load.
        If wl_confirma = False Then
            mensagem("Atenção!", "Não foram feitas alterações para salvar.")
            Exit Sub
        End If

        If confirma("Salvar", "Deseja salvar alterações ?") = False Then
            Exit Sub
        End If

        ' Typed Int32 tables are sent to the save routine; only configured entries are written
        ' into them.
        Dim tbOpcoes As New DataTable("opcoes")
        tbOpcoes.Columns.Add("guia", GetType(System.Int32))
        tbOpcoes.Columns.Add("opcao", GetType(System.Int32))
        tbOpcoes.Columns.Add("tipomaquina", GetType(System.Int32))
        tbOpcoes.Columns.Add("tipoacesso", GetType(System.Int32))

        Dim tbBotao As New DataTable("botao")
        tbBotao.Columns.Add("guia", GetType(System.Int32))
        tbBotao.Columns.Add("opcao", GetType(System.Int32))
        tbBotao.Columns.Add("botao", GetType(System.Int32))
        tbBotao.Columns.Add("tipoacesso", GetType(System.Int32))

        Dim li, ls As Integer
        ls = tbListaOpcoes.Rows.Count - 1
        For li = 0 To ls
            With tbListaOpcoes.Rows(li)
                ' Each option row yields up to three rows, one per machine type not at -1. With
                ' adm 1, caixa -1, pdv 2, two rows are added, with tipomaquina 3 and 5.
                If .Item("maquina_adm") <> -1 Then
                    tbOpcoes.Rows.Add()
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("guia") = .Item("guia")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("opcao") = .Item("opcao")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipomaquina") = 3
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipoacesso") = .Item("maquina_adm")
                End If
                If .Item("maquina_caixa") <> -1 Then
                    tbOpcoes.Rows.Add()
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("guia") = .Item("guia")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("opcao") = .Item("opcao")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipomaquina") = 4
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipoacesso") = .Item("maquina_caixa")
                End If
                If .Item("maquina_pdv") <> -1 Then
                    tbOpcoes.Rows.Add()
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("guia") = .Item("guia")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("opcao") = .Item("opcao")
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipomaquina") = 5
                    tbOpcoes.Rows(tbOpcoes.Rows.Count - 1)("tipoacesso") = .Item("maquina_pdv")
                End If
            End With
        Next

        ls = tbListaBotoes.Rows.Count - 1
        For li = 0 To ls
            With tbListaBotoes.Rows(li)
                If .Item("tipoacessogeral") <> -1 Then
                    tbBotao.Rows.Add()
                    tbBotao.Rows(tbBotao.Rows.Count - 1)("guia") = .Item("guia")
                    tbBotao.Rows(tbBotao.Rows.Count - 1)("opcao") = .Item("opcao")
                    tbBotao.Rows(tbBotao.Rows.Count - 1)("botao") = .Item("botao")
                    tbBotao.Rows(tbBotao.Rows.Count - 1)("tipoacesso") = .Item("tipoacessogeral")
                End If
            End With
        Next

        ' wl_erro stays True unless the save call throws, so True here means the call completed.
        Dim wl_erro As Boolean = True
        Dim tbMemoria As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The same save routine runs locally or through the web service, depending on
                ' wc_tipoacesso.
                tbMemoria = frmControleAcessoLoja_salvar(wn_wregcliente, tbOpcoes, tbBotao)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ws = criar_obj_web(0)
                tbMemoria = ws.frmControleAcessoLoja_salvar(wn_wregcliente, tbOpcoes, tbBotao)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_erro = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries vf and mensagem. When vf is False the server message
            ' is shown and the form stays open so the user can retry.
            If tbMemoria.Rows(0)("vf") = False Then
                erro_comum(tbMemoria.Rows(0)("mensagem"))
            Else
                mensagem("Atenção!", "Configurações efetuadas com sucesso.")
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub navConfigurar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navConfigurar.LinkClicked
        ' linha_valida must pass first, so wn_linhadev has a focused row to map.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The focused grid row is mapped back to tbListaOpcoes through wn_linhadev. Options
        ' flagged velmerex cannot be configured here.
        If tbListaOpcoes.Rows(wn_linhadev(GridView1)).Item("velmerex") Then
            mensagem("Atenção!", "Opção exclusiva do usuário VELMEREX.")
            Exit Sub
        End If

        ' The maintenance dialog opens modally, on its default instance.
        frmControleAcessoLojaManutencao.ShowDialog()
    End Sub

    Private Sub navCopiarAcesso_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCopiarAcesso.LinkClicked
        ' Copying access also needs a valid focused row before frmControleAcessoLojaBotao opens.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        frmControleAcessoLojaBotao.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving with wl_confirma set asks before dropping the edits; otherwise the form closes
        ' at once.
        If wl_confirma = True Then
            If confirma("Sair", "Deseja sair sem salvar alterações ?") = True Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

End Class
