''' <summary>
''' Menus personalizados: cada menu é uma lista de opções (acesso_principal, o Tag do item da
''' ribbon) que a página Personalizado mostra ao usuário a quem o menu foi atribuído.
''' </summary>
Public Class frmMenuPersonalizado

    ''' <summary>
    ''' Menus bound to GridView1. Row indexes from wn_linhadev(GridView1) are read directly from
    ''' this table.
    ''' </summary>
    Public tbMenu As New DataTable
    Public tbOpcoes As New DataTable
    ''' <summary>
    ''' Active users bound to GridView3. carrega_datasets adds a "menu" column to it, holding the
    ''' name of the assigned menu.
    ''' </summary>
    Public tbUsuario As New DataTable
    ''' <summary>
    ''' Links each user to a menu. It is used only to fill the users' "menu" column.
    ''' </summary>
    Dim tbMenuUsuario As New DataTable
    ''' <summary>
    ''' Code of the menu shown in the editor. 0 means a new, unsaved menu: Save sends it as 0, and
    ''' Delete and Assign refuse it.
    ''' </summary>
    Dim wn_codigomenu As Integer

    Private Sub frmMenuPersonalizado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If any table fails to load, the form is disposed and never shown.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each call replaces all four tables with new ones from the server, so the columns added below
    ''' go onto fresh tables. It runs again after Save and Delete.
    ''' </summary>
    Public Function carrega_datasets() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMenu = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "acesso_personalizado", "descricao")
                tbOpcoes = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "acesso_principal", "*", "grupo", "descricao", "")
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "ativo=1")
                tbMenuUsuario = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "acesso_personalizado_usuario", "cod_usuario")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbMenu = ws.carrega_cadastro_padrao(wn_wregcliente, "acesso_personalizado", "descricao")
                tbOpcoes = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "acesso_principal", "*", "grupo", "descricao", "")
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "ativo=1")
                tbMenuUsuario = ws.carrega_cadastro_padrao(wn_wregcliente, "acesso_personalizado_usuario", "cod_usuario")
            End If
            ' The wait indicator is closed before the emptiness check, so its error message is not
            ' hidden behind it.
            fechar_aguardando()

            If tb_Vazia(tbMenu) Or tb_Vazia(tbOpcoes) Or tb_Vazia(tbUsuario) Or tb_Vazia(tbMenuUsuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' marcado: a opção está no menu mostrado; menu: o menu que o usuário tem.
            tbOpcoes.Columns.Add("marcado", GetType(Boolean))
            tbUsuario.Columns.Add("menu", GetType(String))
            ' A user with no assignment keeps "". If several assignments match one user, the last
            ' menu found wins.
            For Each dr As DataRow In tbUsuario.Rows
                dr.Item("menu") = ""
                ' The filters are built by concatenating the numeric codes, so each Select matches
                ' on code equality.
                For Each drMenu As DataRow In tbMenuUsuario.Select("cod_usuario=" & dr.Item("codigo"))
                    For Each drDescricao As DataRow In tbMenu.Select("codigo=" & drMenu.Item("cod_menu"))
                        dr.Item("menu") = drDescricao.Item("descricao")
                    Next
                Next
            Next
            ' AcceptChanges keeps the filled column from counting as pending edits.
            tbUsuario.AcceptChanges()

            GridControl2.DataSource = tbOpcoes
            GridControl3.DataSource = tbUsuario
            GridControl1.DataSource = tbMenu
            ' The grids are bound before this call, so the focused menu row is already available
            ' to mostrar_menu.
            mostrar_menu()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ' Mostra o menu da linha marcada na lista (descrição e opções); sem linha, um menu novo.
    Public Function mostrar_menu() As Boolean
        Dim tbItem As New DataTable
        ' The code and description are reset first, so with no valid focused row the editor shows
        ' a blank new menu.
        wn_codigomenu = 0
        txtDescricao.Text = ""
        If linha_valida(GridView1) Then
            With tbMenu.Rows(wn_linhadev(GridView1))
                wn_codigomenu = .Item("codigo")
                txtDescricao.Text = .Item("descricao").ToString
            End With
            Try
                If wc_tipoacesso = "D" Then
                    ' Loads this menu's items, ordered by cod_ordem.
                    tbItem = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_personalizado_item", "cod_ordem", "cod_menu", wn_codigomenu)
                Else
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    tbItem = ws.carrega_cadastro_padrao_int(wn_wregcliente, "acesso_personalizado_item", "cod_ordem", "cod_menu", wn_codigomenu)
                End If
            Catch ex As Exception
                ' On a load error it returns before the marks below are updated, so the option
                ' checkboxes keep their earlier state.
                erro_comum(ex.Message)
                Return False
            End Try
        End If

        For Each dr As DataRow In tbOpcoes.Rows
            ' An option is marked when any item of the menu points at its codigo. With code 0
            ' nothing is marked.
            dr.Item("marcado") = wn_codigomenu <> 0 AndAlso tbItem.Select("cod_acessoprincipal=" & dr.Item("codigo")).Length > 0
        Next
        ' AcceptChanges keeps the recomputed marks from counting as user edits.
        tbOpcoes.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Every focus change reloads the focused menu's items from the server.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        mostrar_menu()
    End Sub

    Private Sub navNovo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovo.LinkClicked
        ' Clears the editor without moving grid focus. Because the code is 0, the next Save
        ' creates a new menu.
        wn_codigomenu = 0
        txtDescricao.Text = ""
        For Each dr As DataRow In tbOpcoes.Rows
            dr.Item("marcado") = False
        Next
        tbOpcoes.AcceptChanges()
        txtDescricao.Focus()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits a checkbox still being edited in GridView2 into tbOpcoes before marcado is read.
        GridView2.PostEditor()
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a Descrição do Menu.")
            txtDescricao.Focus()
            Exit Sub
        End If

        ' As opções entram no menu na ordem da lista.
        Dim tbItens As New DataTable("opcoes")
        tbItens.Columns.Add("codigo", GetType(Integer))
        tbItens.Columns.Add("ordem", GetType(Integer))
        For Each dr As DataRow In tbOpcoes.Rows
            ' ordem counts the marked rows in tbOpcoes order from 1. If the 3rd and 7th options
            ' are marked, they get ordem 1 and 2.
            If dr.Item("marcado") = True Then tbItens.Rows.Add(dr.Item("codigo"), tbItens.Rows.Count + 1)
        Next
        If tbItens.Rows.Count = 0 Then
            mensagem("Atenção!", "Marque as opções do Menu.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Deseja salvar o Menu " & txtDescricao.Text & " ?") Then Exit Sub

        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.frmMenuPersonalizado_Salvar(wn_wregcliente, wn_codigomenu, txtDescricao.Text, tbItens)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmMenuPersonalizado_Salvar(wn_wregcliente, wn_codigomenu, txtDescricao.Text, tbItens)
            End If
        Catch ex As Exception
            ' Any exception counts as a failed connection, and Finally closes the wait indicator
            ' either way.
            wl_conectado = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers in row 0. If vf is False, its message is shown and the editor keeps
        ' its contents.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Menu salvo com sucesso.")
        ' Reloading resets the grids, so focar_menu refocuses the code the server returned, which
        ' for a new menu is its new code.
        carrega_datasets()
        focar_menu(tbRetorno.Rows(0).Item("codigo"))
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If wn_codigomenu = 0 Then
            mensagem("Atenção!", "Selecione o Menu.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Deseja excluir o Menu " & txtDescricao.Text & " ?") Then Exit Sub

        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRetorno = WebServiceLocal.frmMenuPersonalizado_Excluir(wn_wregcliente, wn_codigomenu)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmMenuPersonalizado_Excluir(wn_wregcliente, wn_codigomenu)
            End If
        Catch ex As Exception
            wl_conectado = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Menu excluído com sucesso.")
        ' After the reload, the editor shows whichever menu row the grid focuses, or a blank one
        ' if none.
        carrega_datasets()
    End Sub

    Private Sub navAtribuir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtribuir.LinkClicked
        If wn_codigomenu = 0 Then
            mensagem("Atenção!", "Selecione o Menu.")
            Exit Sub
        End If
        If Not linha_valida(GridView3) Then
            mensagem("Atenção!", "Selecione o Usuário.")
            Exit Sub
        End If

        ' Both the code and the name come from GridView3's focused user row.
        Dim wn_codigousuario As Integer = tbUsuario.Rows(wn_linhadev(GridView3)).Item("codigo")
        Dim wc_usuario As String = tbUsuario.Rows(wn_linhadev(GridView3)).Item("descricao").ToString
        If Not confirma("Atribuir", "Atribuir o Menu " & txtDescricao.Text & " ao usuário " & wc_usuario & " ?") Then Exit Sub

        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' chkRestrito's state is sent with the assignment.
                tbRetorno = WebServiceLocal.frmMenuPersonalizado_Atribuir(wn_wregcliente, wn_codigousuario, wn_codigomenu, chkRestrito.Checked)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmMenuPersonalizado_Atribuir(wn_wregcliente, wn_codigousuario, wn_codigomenu, chkRestrito.Checked)
            End If
        Catch ex As Exception
            wl_conectado = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Only the local row is updated, without a reload, so the grid shows the new menu name at
        ' once.
        tbUsuario.Rows(wn_linhadev(GridView3)).Item("menu") = txtDescricao.Text
        ' AcceptChanges keeps this update from showing as a pending edit.
        tbUsuario.AcceptChanges()
        mensagem("Atenção!", "Menu atribuído com sucesso.")
    End Sub

    ' Volta a lista de menus para o menu gravado.
    Sub focar_menu(ByVal wn_codigo As Integer)
        ' Scans the rows of GridView1 for the code. If none matches, focus stays where it is and
        ' mostrar_menu still runs.
        For wn_linha As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetDataRow(wn_linha).Item("codigo") = wn_codigo Then
                GridView1.FocusedRowHandle = wn_linha
                Exit For
            End If
        Next
        mostrar_menu()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving does not prompt, so unsaved edits to the menu shown are dropped.
        Me.Dispose()
    End Sub

End Class
