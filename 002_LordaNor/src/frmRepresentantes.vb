''' <summary>
''' Keeps the list of sales-representative users and the general status list, fetched from the
''' server when the form loads and bound to the grid. Each data call goes through WebServiceLocal
''' when wc_tipoacesso is "D", and otherwise through a SOAP client from criar_obj_web(0), with the
''' waiting indicator shown around it. The grid actions all start by checking the focused row with
''' linha_valida. Delete, active-status and sale-price toggles send a request built with the
''' tabelas_IUD helpers, then change the local row only when the reply's first row has "vf" true.
''' Adding a user opens a modal dialog and reloads the user list only if the shared flag wl_confirma
''' comes back true.
''' </summary>
Public Class frmRepresentantes
    Dim tbstatus_geral As New DataTable
    Public tbusuario As New DataTable
    ''' <summary>
    ''' Closes the form when either table fails to load, since the grid needs both.
    ''' </summary>
    Private Sub frmRepresentantes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_datasets() = False Then
            Me.Dispose()
        End If
        LabelControl1.Text = wn_registrocliente + 13579
    End Sub
    ''' <summary>
    ''' Returns False on an exception or when either returned table is empty, showing an error in
    ''' both cases. The waiting indicator is closed on every path before returning.
    ''' </summary>
    Function carrega_datasets() As Boolean
        ' The returned tables replace these fields outright, so clearing rows only empties
        ' whatever the grid shows until the new data is bound.
        tbstatus_geral.Rows.Clear()
        tbusuario.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbusuario = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "usuario_representante", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbstatus_geral = ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbusuario = ws.carrega_cadastro_padrao(wn_wregcliente, "usuario_representante", "descricao")
            End If

            fechar_aguardando()
            ' Either table empty counts as failure. The binding sources then keep whatever they
            ' held before.
            If tb_Vazia(tbstatus_geral) = True Or tb_Vazia(tbusuario) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            StatusgeralBindingSource.DataSource = tbstatus_geral
            UsuariorepresentanteBindingSource.DataSource = tbusuario
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same flow as carrega_datasets, but it refetches only the user table. Used after a user is
    ''' added so the grid shows the new record.
    ''' </summary>
    Function carrega_usuario() As Boolean
        tbusuario.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbusuario = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "usuario_representante", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbusuario = ws.carrega_cadastro_padrao(wn_wregcliente, "usuario_representante", "descricao")
            End If

            fechar_aguardando()
            If tb_Vazia(tbusuario) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            UsuariorepresentanteBindingSource.DataSource = tbusuario
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navNovoUsuario_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovoUsuario.LinkClicked
        ' wl_confirma is reset before the dialog. A stale true from an earlier dialog therefore
        ' cannot trigger a reload.
        wc_operacao = "I"
        wl_confirma = False
        frmRepresentanteNovo.ShowDialog()
        If wl_confirma = True Then
            carrega_usuario()
        End If
    End Sub

    Private Sub navAlteraUsuario_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlteraUsuario.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Sets the shared mode to "A" before opening the same dialog used for inserts. The result
        ' flag is not checked after it closes.
        wc_operacao = "A"
        wl_confirma = False
        frmRepresentanteNovo.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim w_codigousuario As Integer
        ' The focused index from wn_linhadev is used directly as an index into tbusuario.Rows.
        ' That relies on the grid rows lining up with the table rows.
        Dim linha = tbusuario.Rows(wn_linhadev(GridView1))
        w_codigousuario = linha("codigo")
        linha = Nothing
        ' The code is read before asking for confirmation, but nothing is sent unless the user
        ' confirms.
        If confirma("Excluir", "Confirma exclusão do usuário?") = False Then Exit Sub
        Dim tabelas = New DataTable("tabelas")
        Dim campos = New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        'marca
        tabelas_IUD_inserirtabela(tabelas, "delete", "representante_marca", "cod_representante", w_codigousuario)
        'usuário
        tabelas_IUD_inserirtabela(tabelas, "delete", "usuario_representante", "codigo", w_codigousuario)
        ' Tracks only transport failure, meaning an exception from either service. A server-side
        ' refusal is reported through "vf" in the returned table instead.
        Dim _variaveiswb As Boolean = True
        Dim _dt As New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                _dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                _dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If _variaveiswb = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Expects the reply to have at least one row carrying "vf" and "mensagem".
        If _dt.Rows(0)("vf") = False Then
            erro_comum(_dt.Rows(0)("mensagem"))
        Else
            ' Delete only marks the row. AcceptChanges then removes it from the table, so the grid
            ' drops it without another fetch.
            tbusuario.Rows(wn_linhadev(GridView1)).Delete()
            tbusuario.AcceptChanges()
        End If
    End Sub

    Private Sub navMarcas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcas.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Only the row check runs here. The dialog opens modally, and this list is not reloaded
        ' afterwards.
        frmRepresentanteMarca.ShowDialog()

    End Sub

    Private Sub navAlterarSenha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarSenha.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Same pattern as the brands action: validate the focused row, then open the password
        ' dialog modally.
        frmRepresentanteSenha.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim linha As DataRow
        Dim w_ativo As Boolean
        Dim w_usuario As Integer
        ' Reads the current flag and code from the focused row before confirmation.
        linha = tbusuario.Rows(wn_linhadev(GridView1))
        w_ativo = linha("ativo")
        w_usuario = linha("codigo")
        linha = Nothing

        ' The value sent is the inverse of the stored one. For example, a user with ativo True is
        ' sent False.
        w_ativo = Not w_ativo

        If confirma("Status", "Confirma alteração do status do usuário?") = False Then Exit Sub
        Dim tabelas = New DataTable("tabelas")
        Dim campos = New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        ' Builds an update keyed on the user code, with a single Bit field carrying the new active
        ' value.
        tabelas_IUD_inserirtabela(tabelas, "update", "usuario_representante", "codigo", w_usuario)
        tabelas_IUD_inserircampo(campos, "usuario_representante", "ativo", "Bit", 0, Today, "", 0, w_ativo)
        Dim _variaveiswb As Boolean = True
        Dim _dt As New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                _dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                _dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If _variaveiswb = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' On a refusal, the server's message is shown and the local row keeps its old value.
        If _dt.Rows(0)("vf") = False Then
            erro_comum(_dt.Rows(0)("mensagem"))
        Else
            Dim linha2 As DataRow
            ' The row is looked up again by the focused index, and only its ativo column is set to
            ' the value the server accepted.
            linha2 = tbusuario.Rows(wn_linhadev(GridView1))
            linha2("ativo") = w_ativo
            linha2 = Nothing
        End If

    End Sub

    Private Sub navPRecoVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPRecoVenda.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim linha As DataRow
        Dim w_exibir_preco_venda As Boolean
        Dim w_usuario As Integer
        linha = tbusuario.Rows(wn_linhadev(GridView1))
        ' Same toggle flow as navStatus, applied to the verprecovenda column.
        w_exibir_preco_venda = linha("verprecovenda")
        w_usuario = linha("codigo")
        linha = Nothing

        ' For example, a stored False is sent as True, which marks the user to see the sale price.
        w_exibir_preco_venda = Not w_exibir_preco_venda

        If confirma("Preço de Venda", "Confirma alteração do status de exibição do Preço de Venda ?") = False Then Exit Sub
        Dim tabelas = New DataTable("tabelas")
        Dim campos = New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "usuario_representante", "codigo", w_usuario)
        ' The field is sent as Bit, the same way navStatus sends ativo.
        tabelas_IUD_inserircampo(campos, "usuario_representante", "verprecovenda", "Bit", 0, Today, "", 0, w_exibir_preco_venda)
        Dim _variaveiswb As Boolean = True
        Dim _dt As New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                _dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                _dt = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                _variaveiswb = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If _variaveiswb = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The local flag changes only after the server reports success, so the grid matches the
        ' server's accepted state.
        If _dt.Rows(0)("vf") = False Then
            erro_comum(_dt.Rows(0)("mensagem"))
        Else
            Dim linha2 As DataRow
            linha2 = tbusuario.Rows(wn_linhadev(GridView1))
            linha2("verprecovenda") = w_exibir_preco_venda
            linha2 = Nothing
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposes the form directly.
        Me.Dispose()
    End Sub
End Class
