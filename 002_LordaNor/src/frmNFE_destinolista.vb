''' <summary>
''' Lists NF-e recipients fetched from the server into tbDestino and bound to the grid. From here
''' the user either picks one for the caller or adds, edits and deletes entries. The shared
''' stNFE.selecionar flag, set before the form opens, decides which of these links are visible.
''' Picking copies the chosen row into stNFEDestino, sets confirma and closes the form. Adding or
''' editing opens frmNFE_destino with stNFE.operacao and stNFE.pessoa set.
''' </summary>
Public Class frmNFE_destinolista
    ''' <summary>
    ''' Each successful fetch replaces this with a new table, so carrega_datasets re-points the
    ''' binding source at whichever table it holds.
    ''' </summary>
    Public tbDestino As New DataTable

    Private Sub frmNFE_destinolista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        navIncluir.Visible = Not stNFE.selecionar
        navIncluirPF.Visible = Not stNFE.selecionar
        navAlterar.Visible = Not stNFE.selecionar
        navExcluir.Visible = Not stNFE.selecionar
        navSelecionar.Visible = stNFE.selecionar
        ' A failed load disposes the form inside Load, so it is never shown.
        If Not carrega_datasets() Then
            Dispose()
        End If
    End Sub
    Public Function carrega_datasets() As Boolean

        ' The old table is emptied first, so after a failed fetch it holds no rows instead of
        ' stale ones.
        tbDestino.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" routes the call to the local service; any other access type builds the SOAP
            ' client instead.
            If wc_tipoacesso = "D" Then
                tbDestino = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_destino", "razaonfe")
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbDestino = web.carrega_cadastro_padrao(wn_wregcliente, "nfe_destino", "razaonfe")
            End If
            fechar_aguardando()
            ' A result rejected by tb_Vazia is treated as a load failure and returns False, so
            ' Load closes the form.
            If tb_Vazia(tbDestino) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If
            NfedestinoBindingSource.DataSource = tbDestino
            carrega_datasets = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_datasets = False
        End Try

    End Function


    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        stNFEDestino.confirma = True
        Dim row As DataRow
        row = tbDestino.Rows(wn_linhadev(GridView1))
        ' codigo is set to 0 rather than taken from the row; every other field is copied from the
        ' selected row's columns.
        stNFEDestino.codigo = 0
        stNFEDestino.codpessoa = row.Item("codpessoa")
        stNFEDestino.razao = row.Item("razaonfe")
        stNFEDestino.cnpj = row.Item("cnpj")
        stNFEDestino.ie = row.Item("ie")
        stNFEDestino.cpf = row.Item("cpf")
        stNFEDestino.rg = row.Item("rg")
        stNFEDestino.cep = row.Item("cep")
        stNFEDestino.tipologradouro = row.Item("tipologradouro")
        stNFEDestino.logradouro = row.Item("logradouro")
        stNFEDestino.numero = row.Item("numero")
        stNFEDestino.complemento = row.Item("complemento")
        stNFEDestino.bairro = row.Item("bairro")
        stNFEDestino.cidade = row.Item("cidade")
        stNFEDestino.estado = row.Item("estado")
        stNFEDestino.cidadeibge = row.Item("cidadeibge")
        stNFEDestino.email = row.Item("email")
        row = Nothing
        ' The caller reads stNFEDestino after this form closes, with confirma already True.
        Me.Dispose()
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        stNFE.operacao = "I"
        stNFE.pessoa = 2 ' Juridica
        frmNFE_destino.ShowDialog()
    End Sub
    Private Sub navIncluirPF_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirPF.LinkClicked
        stNFE.operacao = "I"
        stNFE.pessoa = 1 ' Fisica
        frmNFE_destino.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        stNFE.operacao = "A"
        ' In edit mode stNFE.pessoa holds the row's codpessoa, the same field the include links
        ' set to 1 or 2.
        stNFE.pessoa = tbDestino.Rows(wn_linhadev(GridView1)).Item("codpessoa")
        frmNFE_destino.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If confirma("Excluir", "Pode excluir destinatário ?") = False Then
            Exit Sub
        End If
        Dim wwcodigo As Integer = tbDestino.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wt_codigos As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")

        Dim vf As New Boolean
        ' The delete request is a single entry naming table nfe_destino, key column codigo and
        ' this row's value. The fields table stays empty.
        tabelas_IUD_criar(wt_codigos, wt_campos)
        tabelas_IUD_inserirtabela(wt_codigos, "delete", "nfe_destino", "codigo", wwcodigo)

        ' vf only records whether the call threw. A refusal from the server comes back in row 0 of
        ' wt_retorno, in columns vf and mensagem.
        vf = True
        Dim wt_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wt_codigos, wt_campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                wt_retorno = web.atualizar_tabelas_padrao(wn_wregcliente, wt_codigos, wt_campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If wt_retorno.Rows(0).Item("vf") = False Then
            erro_comum(wt_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' The local row is removed only after the server confirms the delete. AcceptChanges then
        ' drops it from the table, so the grid stops showing it.
        tbDestino.Rows(wn_linhadev(GridView1)).Delete()
        tbDestino.AcceptChanges()

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving this way sets nothing in stNFEDestino.
        Me.Dispose()
    End Sub
End Class
