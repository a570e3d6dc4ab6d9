''' <summary>
''' Lists the CFOP records of the nfe_cfop table in a grid and, depending on stNFE.selecionar,
''' either lets the user pick one or maintain the list. The table is loaded on form load from
''' WebServiceLocal or a SOAP client, chosen by wc_tipoacesso, and bound to the grid through
''' NfecfopBindingSource. The select, edit, delete and permission actions find the focused record
''' with wn_linhadev(GridView1), and stNFE carries the picked code and the operation flag to callers
''' and dialogs. A deletion removes the local row only after the server reports success.
''' </summary>
Public Class frmNFE_cfop

    ''' <summary>
    ''' Each action handler indexes this table with the row number returned by
    ''' wn_linhadev(GridView1).
    ''' </summary>
    Public tbCFOP As New DataTable

    Private Sub frmNFE_cfop_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' In selection mode only the select link is shown; otherwise the insert, edit and delete
        ' links are shown instead.
        navSelecionar.Visible = stNFE.selecionar
        navIncluir.Visible = Not stNFE.selecionar
        navAlterar.Visible = Not stNFE.selecionar
        navExcluir.Visible = Not stNFE.selecionar

        ' If loading fails, the form is disposed at once rather than left open with an empty grid.
        If Not carrega_datasets() Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_datasets() As Boolean

        tbCFOP.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" sends the request to WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0). Both take the client register, the table name and the key column.
            If wc_tipoacesso = "D" Then
                tbCFOP = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
            Else
                Dim wbwebretaguarda As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbwebretaguarda = criar_obj_web(0)
                tbCFOP = wbwebretaguarda.carrega_cadastro_padrao(wn_wregcliente, "nfe_cfop", "codigo")
            End If

            fechar_aguardando()

            ' An empty result counts as a load failure, not as an empty list.
            If tb_Vazia(tbCFOP) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If

            NfecfopBindingSource.DataSource = tbCFOP

            carrega_datasets = True
        Catch ex As Exception
            ' The wait indicator is closed here too, because the exception skips the close above.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_datasets = False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The caller reads confirma to learn that a code was picked; navSair sets it to False.
        stNFE.confirma = True
        stNFE.codcfop = tbCFOP.Rows(wn_linhadev(GridView1)).Item("codigo")
        Me.Dispose()

    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' operacao "I" or "A" tells the maintenance dialog whether to insert or edit.
        stNFE.operacao = "I"
        frmNFE_cfopmanutencao.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stNFE.operacao = "A"
        frmNFE_cfopmanutencao.ShowDialog()


    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Pode excluir CFOP ?") Then
            Exit Sub
        End If

        Dim lcodigo As Integer = tbCFOP.Rows(wn_linhadev(GridView1)).Item("codigo")

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")

        ' The delete request uses only the tables list, holding nfe_cfop and its key value.
        tabelas_IUD_criar(tbtabelas, tbcampos)

        tabelas_IUD_inserirtabela(tbtabelas, "delete", "nfe_cfop", "codigo", lcodigo)

        ' Stays True unless the service call throws, so a failed connection is reported apart from
        ' a refusal by the server.
        Dim lc_tabelasdeletarlidas As Boolean = True

        Dim tbretorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                lc_tabelasdeletarlidas = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim webservidor As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservidor = criar_obj_web(0)
                tbretorno = webservidor.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)

            Catch ex As Exception
                lc_tabelasdeletarlidas = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lc_tabelasdeletarlidas Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first reply row holds the success flag vf and the server's message.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' AcceptChanges removes the row outright, so it is not kept as a pending deletion.
        tbCFOP.Rows(wn_linhadev(GridView1)).Delete()
        tbCFOP.AcceptChanges()

    End Sub

    Private Sub navPermissaoCredito_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPermissaoCredito.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stNFE.codcfop = tbCFOP.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmNFE_cfop_pemissao_credito.ShowDialog()


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        stNFE.confirma = False
        Me.Dispose()
    End Sub
End Class
