' The form loads a stock-update queue and the brand, gender, category and size lookup tables in
' one service request. It lets the user push the selected queued product's stock to the
' marketplace or remove an entry from the queue. carregar_dataset describes the query, sends it
' through the local web service or the SOAP client, and binds the returned tables. Both action
' handlers read codes from the selected row of the shared dsMP. When deletar_registro_fila_estoque
' succeeds, they also remove that row locally, so the grid matches without reloading.
Imports DevExpress.Utils.VisualEffects

Public Class frmAutoVerificarFilaAtualizacao


    Private Sub frmAutoVerificarFilaAtualizacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' carregar_dataset has already shown the error, so the form is disposed during load
        ' instead of opening with unbound grids.
        If carregar_dataset() = False Then
            dispose()
        End If


    End Sub

    ''' <summary>
    ''' This is replaced on each completed service call. The handlers below look up
    ''' mp_autofilaestoque in it by name, so that table must be present before they run.
    ''' </summary>
    Dim dsMP As New DataSet

    Public Function carregar_dataset() As Boolean

        ' These six tables describe a SELECT by its tables, fields, joins, where, order and group.
        ' Nothing is added to wherec or group here, so no filter or grouping is sent.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wherec As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, wherec, order, group)

        ' The inner joins drop any queue entry whose product, colour, model or mp_modelo row is
        ' missing. The alias codigo_produto keeps the product code separate from the queue's own
        ' codigo, and the handlers read both.
        tabelas_SELECT_inserirtabela(tabelas, "mp_autofilaestoque", "mp_autofilaestoque", 0)
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "mp_autofilaestoque.codigo")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "mp_modelo.produtomp")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "produto.cod_tamanho")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "produto.codigo as codigo_produto")
        tabelas_SELECT_inserircampos(campos, "mp_autofilaestoque", "mp_autofilaestoque.datacriacao")
        tabelas_SELECT_inserirjoin(join, "mp_autofilaestoque", "inner join produto on mp_autofilaestoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "mp_autofilaestoque", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "mp_autofilaestoque", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "mp_autofilaestoque", "inner join mp_modelo on modelo.codigo=mp_modelo.cod_modelo")
        ' Rows are ordered by datacriacao, ascending by SQL default, so the oldest queued entry
        ' comes first.
        tabelas_SELECT_inserirorder(order, "mp_autofilaestoque", "mp_autofilaestoque.datacriacao")

        ' The lookup tables come back in the same call and are bound to their binding sources
        ' below. mp_parametros is requested but not bound in this method.
        tabelas_SELECT_inserirtabela(tabelas, "marca", "marca", 0)
        tabelas_SELECT_inserircampos(campos, "marca", "codigo")
        tabelas_SELECT_inserircampos(campos, "marca", "descricao")

        tabelas_SELECT_inserirtabela(tabelas, "genero", "genero", 0)
        tabelas_SELECT_inserircampos(campos, "genero", "codigo")
        tabelas_SELECT_inserircampos(campos, "genero", "descricao")

        tabelas_SELECT_inserirtabela(tabelas, "categoria", "categoria", 0)
        tabelas_SELECT_inserircampos(campos, "categoria", "codigo")
        tabelas_SELECT_inserircampos(campos, "categoria", "descricao")

        tabelas_SELECT_inserirtabela(tabelas, "tamanho", "tamanho", 0)
        tabelas_SELECT_inserircampos(campos, "tamanho", "codigo")
        tabelas_SELECT_inserircampos(campos, "tamanho", "descricao")

        tabelas_SELECT_inserirtabela(tabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(campos, "mp_parametros", "mp_avancado")
        tabelas_SELECT_inserircampos(campos, "mp_parametros", "estoqueautomatico")

        Try
            exibir_aguardando()
            ' Access type "D" calls the local web service directly. Any other value calls the SOAP
            ' client returned by criar_obj_web(0), which replaces the instance just created.
            If wc_tipoacesso = "D" Then
                dsMP = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wherec, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                dsMP = ws.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wherec, join, order, group)
            End If
            ' The wait indicator is closed here and again in Catch, so it never stays open after a
            ' failure.
            fechar_aguardando()
            ' A dataset with no tables counts as a failure. The binding sources then keep the
            ' tables from the previous load.
            If Not dsMP.Tables.Count > 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            ModelocompletoBindingSource.DataSource = dsMP.Tables("mp_autofilaestoque")
            MarcaBindingSource.DataSource = dsMP.Tables("marca")
            GeneroBindingSource.DataSource = dsMP.Tables("genero")
            CategoriaBindingSource.DataSource = dsMP.Tables("categoria")
            TamanhoBindingSource.DataSource = dsMP.Tables("tamanho")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navAtualizarFila_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizarFila.LinkClicked
        ' The Boolean result is ignored, so a failed refresh leaves the form open with its
        ' previous data.
        carregar_dataset()
    End Sub

    Private Sub navAtualizarPrimeiro_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizarPrimeiro.LinkClicked

        ' With an empty queue there is no row to read, and this returns before prompting the user.
        If dsMP.Tables("mp_autofilaestoque").Rows.Count = 0 Then
            Exit Sub
        End If

        If Not confirma("Atualizar", "Confirma atualização primeiro produto ?") Then
            Exit Sub
        End If

        ' The same index from wn_linhadev(GridView1) selects the DataTable row here and again when
        ' the row is deleted.
        Dim codigoproduto As Integer = CInt(dsMP.Tables("mp_autofilaestoque").Rows(wn_linhadev(GridView1))("codigo_produto"))
        Dim codigofila As Integer = CInt(dsMP.Tables("mp_autofilaestoque").Rows(wn_linhadev(GridView1))("codigo"))

        ' The flag is cleared before authenticating, so a True left over from an earlier call
        ' cannot let the update run unauthenticated.
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(True, False, False)
        If stMarketPlace.autenticacao_ok = False Then
            Exit Sub
        End If

        ' The queue entry is deleted only after the stock update succeeds, and removed locally
        ' only after the server deletion succeeds. Otherwise the row stays so it can be retried.
        If atualizar_estoque_mp_um_produto(codigoproduto, 2) Then
            If deletar_registro_fila_estoque(codigofila) Then
                ' Delete followed by AcceptChanges removes the row from the table, rather than
                ' leaving it marked Deleted among the rows indexed above.
                dsMP.Tables("mp_autofilaestoque").Rows(wn_linhadev(GridView1)).Delete()
                dsMP.Tables("mp_autofilaestoque").AcceptChanges()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Despite the link's name, this handler only deletes the selected queue entry, after
    ''' linha_valida passes and the user confirms.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        '--------------------------------------------------------------------------------------
        'deletar registro
        '--------------------------------------------------------------------------------------
        If Not linha_valida(GridView1) Then Exit Sub
        If confirma("Excluir", "Confirma exclusão do registro da fila de atualização ?") = False Then Exit Sub
        Dim codigo As Integer = CInt(dsMP.Tables("mp_autofilaestoque").Rows(wn_linhadev(GridView1))("codigo"))
        If deletar_registro_fila_estoque(codigo) Then
            dsMP.Tables("mp_autofilaestoque").Rows(wn_linhadev(GridView1)).Delete()
            dsMP.Tables("mp_autofilaestoque").AcceptChanges()
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving disposes the form, just as a failed load does.
        dispose()
    End Sub

End Class
