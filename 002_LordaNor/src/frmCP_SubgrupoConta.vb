''' <summary>
''' Lists account subgroups in a grid and lets the user add, edit, delete or toggle them from
''' nav-bar links. carrega_dataset fills the subgroup, group, status and DRE-subgroup tables from
''' the in-process WebServiceLocal when wc_tipoacesso is "D", or from the SOAP client otherwise,
''' then binds three of them. The handlers share module-level state with the maintenance dialog:
''' wc_operacao is set to "I" or "A" before it opens. Every handler that changes a selected row
''' first refuses rows whose "mercadoria" column is true.
''' </summary>
Public Class frmCP_SubgrupoConta
    Public tbSubGrupo As New DataTable
    Public tbGrupo As New DataTable
    Public tbSubGrupoDRE As New DataTable

    Private tbStatus As New DataTable

    ''' <summary>
    ''' Adds CP_NOCLOSE_BUTTON (the Win32 CS_NOCLOSE class style, &amp;H200) to the window class,
    ''' which disables the title-bar close button. navSair's Dispose is then the form's way out.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Private Sub frmCP_SubgrupoConta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form inside its own Load event, so it never stays open with
        ' empty grids.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True only when all four tables come back non-empty and the grids are bound. Any
    ''' exception is shown to the user and turned into False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbSubGrupo.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbStatus.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' Both branches request the same tables with the same sort columns. Subgroups are
            ' ordered by cod_grupo, then descricao.
            If wc_tipoacesso = "D" Then
                tbSubGrupo = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_subgrupo", "*", "cod_grupo", "descricao", "")
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbSubGrupoDRE = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_subgrupoDRE", "codigo")
            Else
                Dim WSCliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSCliente = Rotinas.criar_obj_web(0)

                tbSubGrupo = WSCliente.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_subgrupo", "*", "cod_grupo", "descricao", "")
                tbGrupo = WSCliente.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbStatus = WSCliente.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbSubGrupoDRE = WSCliente.carrega_cadastro_padrao(wn_wregcliente, "cp_subgrupoDRE", "codigo")

            End If
            Rotinas.fechar_aguardando()

            ' Or, not OrElse, so every table is tested. A single empty table fails the whole load.
            If tb_Vazia(tbSubGrupo) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbStatus) Or tb_Vazia(tbSubGrupoDRE) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpsubgrupoBindingSource.DataSource = tbSubGrupo
            CpgrupoBindingSource.DataSource = tbGrupo
            StatusgeralBindingSource.DataSource = tbStatus

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' Reset before the dialog so a stale true from an earlier operation cannot trigger a
        ' reload. The grid is reloaded only when wl_confirma is true after the dialog closes.
        wl_confirma = False
        frmCP_SubgrupoManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Return

        ' wn_linhadev maps the grid's focused row to an index in tbSubGrupo. That index is used
        ' for every row access below.
        Dim wGestor As Boolean = CBool(tbSubGrupo.Rows(wn_linhadev(GridView1))("mercadoria"))

        If wGestor Then
            mensagem("Atenção!", "Este SubGrupo não pode ser alterado.")
            Return
        End If
        wc_operacao = "A"
        frmCP_SubgrupoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Return

        Dim wGestor As Boolean = CBool(tbSubGrupo.Rows(wn_linhadev(GridView1))("mercadoria"))

        If wGestor Then
            mensagem("Atenção!", "Este SubGrupo não pode ser excluido.")
            Return
        End If
        ' A subgroup with a nonzero idDRE is refused even when "mercadoria" is false.
        If tbSubGrupo.Rows(wn_linhadev(GridView1))("idDRE") <> 0 Then
            mensagem("Atenção!", "Este SubGrupo tem identificação para DRE. Não pode ser excluído.")
            Return
        End If
        ' Passes the table, the row index, the server table name, the key column "codigo" and
        ' "descricao", which the helper receives for display.
        excluir_registro(tbSubGrupo, wn_linhadev(GridView1), "cp_subgrupo", "codigo", "descricao", GridView1, False)

    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then Return

        Dim wGestor As Boolean = CBool(tbSubGrupo.Rows(wn_linhadev(GridView1))("mercadoria"))

        If wGestor Then
            mensagem("Atenção!", "Este SubGrupo não pode ser alterado.")
            Return
        End If

        ' Only deactivation is checked. If verifica_mais_status_ativo returns false for this
        ' cod_grupo, the request is refused, which per the message keeps one active subgroup in
        ' the group.
        If tbSubGrupo.Rows(wn_linhadev(GridView1))("ativo") = True Then
            Dim wGrupo As Integer = CInt(tbSubGrupo.Rows(wn_linhadev(GridView1))("cod_grupo"))
            If Not verifica_mais_status_ativo(tbSubGrupo, "cod_grupo", wGrupo) Then
                mensagem("Atenção!", "Pelo menos um Subgrupo para o Grupo correspondente deve ficar ativo.")
                Return
            End If
        End If

        Dim wl_StatusAtual As Boolean
        Dim wc_codigo As Integer

        With tbSubGrupo.Rows(wn_linhadev(GridView1))
            ' The value sent is the opposite of the current one. An active row (True) sends False.
            If .Item("ativo") = True Then
                wl_StatusAtual = False
            Else
                wl_StatusAtual = True
            End If

            wc_codigo = CInt(.Item("codigo"))
        End With

        Dim vf_Servidor As Boolean
        vf_Servidor = True

        Dim tbRet As New DataTable

        ' Any exception from either path sets vf_Servidor to False. Finally closes the waiting
        ' indicator whether the call succeeds or fails.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRet = WebServiceLocal.status_pagar_generico(wn_wregcliente, "cp_subgrupo", wc_codigo, wl_StatusAtual)
            Catch ex As Exception
                vf_Servidor = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()

                Dim WSCliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSCliente = Rotinas.criar_obj_web(0)

                tbRet = WSCliente.status_pagar_generico(wn_wregcliente, "cp_subgrupo", wc_codigo, wl_StatusAtual)
            Catch ex As Exception
                vf_Servidor = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not vf_Servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If

        ' The server's answer is read from the first row only. "vf" false means the change was
        ' rejected, and "mensagem" holds the reason shown to the user.
        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Return
        End If

        ' The row is updated locally instead of reloading. AcceptChanges marks it unchanged so it
        ' is not treated as a pending edit.
        tbSubGrupo.Rows(wn_linhadev(GridView1)).Item("ativo") = wl_StatusAtual
        tbSubGrupo.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form, which is needed because the close button is disabled in CreateParams.
        Me.Dispose()
    End Sub
End Class
