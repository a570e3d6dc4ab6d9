' Lists per-store parameter records from napp_parametros joined to store names, and binds them
' with a fixed two-row type list to the form's binding sources. Access type "D" calls the query
' helpers directly, and any other type calls the same operations through a web service client.
' Include and alter open the edit dialog, passing the mode through the shared wc_operacao and
' wl_confirma, and reload only when the dialog confirms. Delete goes through the same two paths
' and removes the grid row locally only after the server reports success.
Imports LordaNor.WebServiceLocal

Public Class frmManutencaoNapp
    ''' <summary>
    ''' Rows are addressed by the grid row index that wn_linhadev returns, so this table's row order
    ''' must match the grid's.
    ''' </summary>
    Public tbParametros As DataTable = New DataTable
    Public tbTipo As DataTable = New DataTable
    Public tbLoja As DataTable = New DataTable
    Private Sub frmManutencaoNapp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form is disposed before it is shown.
        If carrega_dataset() = False Then Dispose() : Exit Sub
    End Sub
    ''' <summary>
    ''' Returns False when either table comes back empty or any call throws, so callers can abandon
    ''' the form. The fetched tables replace these field instances, so the Clear calls only empty
    ''' the previous instances.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' No where or group entries are added, so every parameter row is requested, sorted by
        ' store name.
        tabelas_SELECT_criar(tabelas, campos, join, wwhere, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "napp_parametros", "napp_parametros", 0)

        tabelas_SELECT_inserircampos(campos, "napp_parametros", "napp_parametros.*")
        tabelas_SELECT_inserircampos(campos, "napp_parametros", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "napp_parametros", "loja.siglaloja")

        tabelas_SELECT_inserirjoin(join, "napp_parametros", "inner join loja on napp_parametros.cod_loja=loja.codigo")

        tabelas_SELECT_inserirorder(order, "napp_parametros", "loja.fantasia")
        tbParametros.Rows.Clear()
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            ' The New client is replaced at once by the one that criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                tbParametros = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wwhere, join, order, group)
                tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            Else
                Dim wsr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsr = criar_obj_web(0)
                tbParametros = wsr.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wwhere, join, order, group)
                tbLoja = wsr.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            End If
            fechar_aguardando()
            ' Or evaluates both checks, and an empty result from either table counts as a load
            ' failure.
            If tb_Vazia(tbParametros) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            ' tbTipo must be rebuilt before it is bound below.
            criar_tipo()

            NappparametrosBindingSource.DataSource = tbParametros
            NapptipoBindingSource.DataSource = tbTipo
            carrega_dataset = True
        Catch ex As Exception
            ' The waiting indicator is closed before the error is shown, because the exception may
            ' come after exibir_aguardando.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    ''' <summary>
    ''' Clears both the columns and the rows, so repeated reloads do not add duplicate columns. The
    ''' fixed rows map code 1 to FTP and code 2 to API.
    ''' </summary>
    Public Function criar_tipo() As Boolean
        tbTipo.Rows.Clear()
        tbTipo.Columns.Clear()
        tbTipo.Columns.Add("codigo", GetType(System.Int32))
        tbTipo.Columns.Add("descricao", GetType(System.String))

        tbTipo.Rows.Add()
        tbTipo.Rows(0).Item("codigo") = 1
        tbTipo.Rows(0).Item("descricao") = "FTP"
        tbTipo.Rows.Add()
        tbTipo.Rows(1).Item("codigo") = 2
        tbTipo.Rows(1).Item("descricao") = "API"

        Return True
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' "I" tells the edit dialog to insert. wl_confirma is reset to False so that a cancelled
        ' dialog skips the reload.
        wc_operacao = "I"
        wl_confirma = False
        frmManutencaoNappEditar.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alter and delete need a valid selected grid row.
        If linha_valida(GridView1) = False Then Exit Sub
        wc_operacao = "A"
        wl_confirma = False
        frmManutencaoNappEditar.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        If confirma("Excluir", "Pode excluir configuração da loja " + Trim(tbParametros.Rows(wn_linhadev(GridView1)).Item("fantasia")) + " ?") Then

            ' The primary key "codigo" of the selected row identifies the record to delete.
            Dim wn_wregexcluir As Integer = tbParametros.Rows(wn_linhadev(GridView1)).Item("codigo")
            Dim tabelas As New DataTable("tabelas")
            Dim campos As New DataTable("campos")
            tabelas_IUD_criar(tabelas, campos)
            tabelas_IUD_inserirtabela(tabelas, "delete", "napp_parametros", "codigo", wn_wregexcluir)
            ' Set to False when either call throws. The method then reports a connection failure
            ' and leaves the local table untouched.
            Dim winformando As Boolean = True
            Dim tbInf As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbInf = atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    winformando = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim wsr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wsr = criar_obj_web(0)
                    tbInf = wsr.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
                Catch ex As Exception
                    winformando = False
                Finally
                    fechar_aguardando()
                End Try

            End If
            If winformando = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If
            ' The first row of the result carries the success flag "vf" and the server's error
            ' text in "mensagem".
            If tbInf.Rows(0).Item("vf") = False Then
                erro_comum(tbInf.Rows(0).Item("mensagem"))
                Exit Sub
            End If
            ' Removes the row locally and commits it with AcceptChanges instead of reloading from
            ' the server.
            tbParametros.Rows(wn_linhadev(GridView1)).Delete()
            tbParametros.AcceptChanges()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
