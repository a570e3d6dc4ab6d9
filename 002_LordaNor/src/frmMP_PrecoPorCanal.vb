''' <summary>
''' Form for editing a marketplace model's price per sales channel. On load it reads the active
''' channels, the prices already saved for the model and the default prices from the model's
''' colours. It merges the saved prices into the channel table bound to the grid, then loads the
''' model's product barcodes, which are the child SKUs. Save and Delete send a JSON price table to
''' each child SKU through tabela_precos_por_canal_filho, then persist the result locally through
''' frmMP_IncluirAtualizarExcluirTabelaPrecos. wl_novo, set while loading, chooses insert or update
''' and whether Delete is shown, and wc_tipoacesso = "D" chooses between direct calls and the web
''' service client.
''' </summary>
Public Class frmMP_PrecoPorCanal
    ''' <summary>
    ''' One row per active channel, with preco and precoesp starting at zero; it feeds the grid,
    ''' both JSON builders, validation and the local save.
    ''' </summary>
    Dim tbRaiz As New DataTable
    ''' <summary>
    ''' Saved mp_modelo_preco rows for the current model, matched to channels by cod_canal.
    ''' </summary>
    Dim tbPrecos As New DataTable
    ''' <summary>
    ''' Colour rows of the model ordered by padrao descending; only the first row is read, as the
    ''' default price pair.
    ''' </summary>
    Dim tbPadrao As New DataTable
    ''' <summary>
    ''' Barcodes of the model's products, possibly replaced by the old SKU; each row receives its
    ''' own marketplace call on save and delete.
    ''' </summary>
    Dim tbFilhos As New DataTable
    Dim tbParametros As New DataTable
    ''' <summary>
    ''' True when the model has no saved prices; set only by preencher_precos during loading.
    ''' </summary>
    Dim wl_novo As Boolean

    Private Sub frmMP_PrecoPorCanal_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reset before loading, because preencher_precos only ever sets it to True.
        wl_novo = False
        ' The child load runs only after the first load succeeds; either failure closes the form.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            If Not carrega_dataset_filhos() Then
                Me.Dispose()
            Else
                If wl_novo Then
                    ' A table that was never saved has nothing to delete.
                    navExcluir.Visible = False
                Else
                    navExcluir.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the channels, saved prices and default prices, merges them and binds the grid; returns
    ''' False after showing a message on an empty table or an exception.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbRaiz.Rows.Clear()
        tbPrecos.Rows.Clear()
        tbPadrao.Rows.Clear()

        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        Dim wc_join As New DataTable("join")
        Dim wc_where As New DataTable("where")
        Dim wc_order As New DataTable("order")
        Dim wc_group As New DataTable("group")

        ' The descriptor tables are filled by the helpers to describe a select of all
        ' mp_modelo_preco columns for stMarketPlace.codmodelomp, ordered by channel.
        Call tabelas_SELECT_criar(wc_tabelas, wc_campos, wc_join, wc_where, wc_order, wc_group)
        Call tabelas_SELECT_inserirtabela(wc_tabelas, "mp_modelo_preco", "mp_modelo_preco", 0)
        Call tabelas_SELECT_inserircampos(wc_campos, "mp_modelo_preco", "*")
        Call tabelas_SELECT_inserirwhere(wc_where, "mp_modelo_preco", "mp_modelo_preco.cod_modelomp", "Int", stMarketPlace.codmodelomp, Today, "", 0, True, "=")
        Call tabelas_SELECT_inserirorder(wc_order, "mp_modelo_preco", "mp_modelo_preco.cod_canal")

        Try
            exibir_aguardando()
            ' Both branches run the same three queries, one directly and one through the client
            ' from criar_obj_web(0), so a change to one must be mirrored in the other.
            If wc_tipoacesso = "D" Then
                ' preco and precoesp are created as zero decimal columns so every channel has
                ' editable price cells even without a saved price.
                tbRaiz = carrega_cadastro_padrao_2order(wn_wregcliente, "mp_canal", "codigo,descricao,descricaomp,cast(0 as decimal) as preco,cast(0 as decimal) as precoesp", "codigo", "", "canal_ativo=1")
                tbPrecos = select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
                tbPadrao = carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo_cor", "codigo,preco,precoesp", "padrao desc", "", "cod_modelomp", stMarketPlace.codmodelomp)
            Else
                Dim wcObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcObj = criar_obj_web(0)
                tbRaiz = wcObj.carrega_cadastro_padrao_2order(wn_wregcliente, "mp_canal", "codigo,descricao,descricaomp,cast(0 as decimal) as preco,cast(0 as decimal) as precoesp", "codigo", "", "canal_ativo=1")
                tbPrecos = wcObj.select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
                tbPadrao = wcObj.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_modelo_cor", "codigo,preco,precoesp", "padrao desc", "", "cod_modelomp", stMarketPlace.codmodelomp)
            End If
            ' Closed here on success; the Catch closes it too, because an exception can occur
            ' before this line.
            fechar_aguardando()
            ' Or evaluates all three checks, and any table that tb_Vazia reports as empty aborts
            ' the load.
            If tb_Vazia(tbRaiz) Or tb_Vazia(tbPrecos) Or tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The merge must run before binding so the grid opens showing the saved prices.
            Call preencher_precos()
            PrecoporcanalBindingSource.DataSource = tbRaiz
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the child barcodes for the model and the old-SKU parameter, swapping in old SKUs when
    ''' the parameter is on.
    ''' </summary>
    Function carrega_dataset_filhos() As Boolean
        tbFilhos.Rows.Clear()
        tbParametros.Rows.Clear()

        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        Dim wc_join As New DataTable("join")
        Dim wc_where As New DataTable("where")
        Dim wc_order As New DataTable("order")
        Dim wc_group As New DataTable("group")

        Call tabelas_SELECT_criar(wc_tabelas, wc_campos, wc_join, wc_where, wc_order, wc_group)
        Call tabelas_SELECT_inserirtabela(wc_tabelas, "produto", "produto", 0)
        ' isnull turns a missing mp_filhoantigo match from the left join into an empty string,
        ' which the comparison further down relies on.
        Call tabelas_SELECT_inserircampos(wc_campos, "produto", "produto.codbarras")
        Call tabelas_SELECT_inserircampos(wc_campos, "produto", "isnull(mp_filhoantigo.skuantigo,'') as skuantigo")
        Call tabelas_SELECT_inserirjoin(wc_join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(wc_join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(wc_join, "produto", "left join mp_filhoantigo on produto.codbarras=mp_filhoantigo.codbarras")
        ' Filters on stMarketPlace.codmodelo, the model itself, and not on codmodelomp.
        Call tabelas_SELECT_inserirwhere(wc_where, "produto", "modelo.codigo", "Int", stMarketPlace.codmodelo, Today, "", 0, True, "=")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFilhos = select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "skuantigo", "codigo", "")
            Else
                Dim wcObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcObj = criar_obj_web(0)
                tbFilhos = wcObj.select_tabelas_padrao_unica(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
                tbParametros = wcObj.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "skuantigo", "codigo", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbFilhos) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' When the first mp_parametros row has skuantigo True, each product with a non-empty
            ' old SKU is addressed by it; for example, a row with skuantigo "X1" gets codbarras
            ' "X1", while a row with "" keeps its barcode.
            If tbParametros.Rows(0).Item("skuantigo") = True Then
                For i As Integer = 0 To tbFilhos.Rows.Count - 1
                    With tbFilhos.Rows(i)
                        If .Item("skuantigo") <> "" Then
                            .Item("codbarras") = .Item("skuantigo")
                        End If
                    End With
                Next
                ' Marks the replaced values as unchanged; tbFilhos is only read after this.
                tbFilhos.AcceptChanges()
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Nested loop: for each saved price row, every channel row whose codigo equals cod_canal
    ''' receives preco and precoesp; channels without a saved row keep 0. Returns True in both
    ''' paths.
    ''' </summary>
    Function preencher_precos() As Boolean
        ' No saved rows means a new table, so saving will insert and Delete stays hidden.
        If tbPrecos.Rows.Count = 0 Then
            wl_novo = True
            Return True
        End If
        For i As Integer = 0 To tbPrecos.Rows.Count - 1
            With tbPrecos.Rows(i)
                For j As Integer = 0 To tbRaiz.Rows.Count - 1
                    If tbRaiz.Rows(j).Item("codigo") = .Item("cod_canal") Then
                        tbRaiz.Rows(j).Item("preco") = .Item("preco")
                        tbRaiz.Rows(j).Item("precoesp") = .Item("precoesp")
                    End If
                Next
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Overwrites every channel, including edited ones, with the first default row's price pair
    ''' once the user confirms.
    ''' </summary>
    Private Sub navPadrao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPadrao.LinkClicked
        If Not confirma("Padrão", "Pode preencher os preços com padrão ?") Then
            Exit Sub
        End If
        For i As Integer = 0 To tbRaiz.Rows.Count - 1
            tbRaiz.Rows(i).Item("preco") = tbPadrao.Rows(0).Item("preco")
            tbRaiz.Rows(i).Item("precoesp") = tbPadrao.Rows(0).Item("precoesp")
        Next
    End Sub

    ''' <summary>
    ''' Validates, confirms, and for an existing table first sends the remove JSON to every child
    ''' SKU, then sends the new table to every child SKU and finally saves locally. The form closes
    ''' only when the local save succeeds.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If Not consiste_precos() Then
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma atualização da tabela de preços ?") Then
            Exit Sub
        End If
        Dim wc_json As String = ""
        Dim wc_operacao As String
        ' "I" inserts a new local table and "A" updates an existing one.
        If wl_novo Then
            wc_operacao = "I"
        Else
            wc_operacao = "A"
            ' Removing all channels first clears channels whose prices were set back to zero,
            ' because the new JSON lists only priced channels.
            wc_json = criar_json_excluir_tabela()
            For i As Integer = 0 To tbFilhos.Rows.Count - 1
                With tbFilhos.Rows(i)
                    ' Stopping on the first failing SKU leaves the SKUs already processed updated
                    ' and skips the local save.
                    If Not incluir_atualizar_excluir_tabela(.Item("codbarras"), wc_json) Then
                        Exit Sub
                    End If
                End With
            Next
        End If
        ' Rebuilt after the removal pass; wc_json is reused for the new table.
        wc_json = criar_json_nova_tabela()
        For i As Integer = 0 To tbFilhos.Rows.Count - 1
            With tbFilhos.Rows(i)
                If Not incluir_atualizar_excluir_tabela(.Item("codbarras"), wc_json) Then
                    Exit Sub
                End If
            End With
        Next
        If incluir_atualizar_excluir_tabelalocal(wc_operacao) Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sends a removal of every channel to each child SKU, then deletes the local table with "E"; a
    ''' failing SKU stops before the local delete.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not confirma("Excluir", "Confirma exclusão da tabela de preços ?") Then
            Exit Sub
        End If
        Dim wc_json As String = criar_json_excluir_tabela()
        For i As Integer = 0 To tbFilhos.Rows.Count - 1
            With tbFilhos.Rows(i)
                If Not incluir_atualizar_excluir_tabela(.Item("codbarras"), wc_json) Then
                    Exit Sub
                End If
            End With
        Next
        If incluir_atualizar_excluir_tabelalocal("E") Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when tabela_precos_por_canal_filho returns True and stMarketPlace.StatusCode is
    ''' 200, 201 or 400. Any other status, a False result or an exception shows a message and
    ''' returns False, which stops the caller's loop.
    ''' </summary>
    Function incluir_atualizar_excluir_tabela(ByVal wc_skufilho As String, ByVal wc_json As String) As Boolean
        Dim wc_resultado As Boolean = False
        Try
            If tabela_precos_por_canal_filho(wc_skufilho, wc_json) Then
                Select Case stMarketPlace.StatusCode
                    ' Case Is = 200, 201 matches either status.
                    Case Is = 200, 201
                        wc_resultado = True
                    Case Is = 400
                        ' 400 is accepted the same way as 200 and 201, so the per-SKU loop
                        ' continues.
                        wc_resultado = True
                    Case Else
                        wc_resultado = False
                        mensagem("Atenção!", "Não foi possível atualizar preço.")
                End Select
            Else
                wc_resultado = False
                mensagem("Atenção!", "Não foi possível atualizar tabela.")
            End If
        Catch ex As Exception
            wc_resultado = False
            erro_comum(Err.Description)
        End Try
        Return wc_resultado
    End Function

    ''' <summary>
    ''' Copies only the channels with both prices non-zero into tbEnvio, the same filter
    ''' criar_json_nova_tabela uses, so the local and marketplace tables hold the same channels.
    ''' Sends the table with the model and operation code, then reads the server's reply.
    ''' </summary>
    Function incluir_atualizar_excluir_tabelalocal(ByVal wc_operacao As String) As Boolean
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("codigo", GetType(Integer))
        tbEnvio.Columns.Add("preco", GetType(Single))
        tbEnvio.Columns.Add("precoesp", GetType(Single))
        For i As Integer = 0 To tbRaiz.Rows.Count - 1
            ' Channels priced at zero are left out, so they are not stored.
            If tbRaiz.Rows(i).Item("preco") <> 0 And tbRaiz.Rows(i).Item("precoesp") <> 0 Then
                tbEnvio.Rows.Add()
                With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                    .Item("codigo") = tbRaiz.Rows(i).Item("codigo")
                    .Item("preco") = tbRaiz.Rows(i).Item("preco")
                    .Item("precoesp") = tbRaiz.Rows(i).Item("precoesp")
                End With
            End If
        Next
        tbEnvio.AcceptChanges()
        ' wl_vf records a connection failure in either branch; Finally closes the waiting
        ' indicator in every case.
        Dim wl_vf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = frmMP_IncluirAtualizarExcluirTabelaPrecos(wn_wregcliente, stMarketPlace.codmodelomp, wc_operacao, tbEnvio)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcObj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcObj = criar_obj_web(0)
                tb = wcObj.frmMP_IncluirAtualizarExcluirTabelaPrecos(wn_wregcliente, stMarketPlace.codmodelomp, wc_operacao, tbEnvio)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reports its outcome in the first row: vf False means rejected, and the
        ' reply's mensagem text is shown.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds a single-quoted JSON price table with one overwrite entry per channel whose preco and
    ''' precoesp are both non-zero. code comes from descricaomp, label is "Preço para " plus
    ''' descricao, the minimum and maximum are 0, and both prices are formatted by
    ''' retorna_valor_string with 2 decimals.
    ''' </summary>
    Function criar_json_nova_tabela() As String
        Dim wc_json As String = "{'price_table':["
        Dim wc_linha = ""
        Dim wc_codigo = ""
        Dim wc_spec_label = ""
        Dim wc_price_unit = ""
        Dim wc_special_price = ""
        Dim wn_special_price As Single = 0
        Dim wn_special_price2 As Single = 0
        For i As Integer = 0 To tbRaiz.Rows.Count - 1
            With tbRaiz.Rows(i)
                If .Item("preco") <> 0 And .Item("precoesp") <> 0 Then
                    wc_codigo = .Item("descricaomp")
                    wc_spec_label = "Preço para " & .Item("descricao")
                    wn_special_price = .Item("preco")
                    wc_price_unit = retorna_valor_string(wn_special_price, 2)
                    wn_special_price2 = .Item("precoesp")
                    wc_special_price = retorna_valor_string(wn_special_price2, 2)
                    wc_linha = "{" & _
                           "'code': '" & wc_codigo & "'," & _
                           "'action': 'overwrite'," & _
                           "'label': '" & wc_spec_label & "'," & _
                           "'maximum_price': 0," & _
                           "'minimum_price': 0," & _
                           "'price': " & wc_price_unit & "," & _
                           "'special_price': " & wc_special_price & "}"
                    ' A comma goes before every entry except the first; the test compares against
                    ' the initial text. For example, the first priced channel adds "{...}" and the
                    ' second adds ",{...}". With no priced channel the result is
                    ' "{'price_table':[]}", which consiste_precos prevents on save.
                    If wc_json <> "{'price_table':[" Then
                        wc_linha = "," & wc_linha
                    End If
                    wc_json = wc_json & wc_linha
                End If
            End With
        Next
        wc_json = wc_json & "]}"
        Return wc_json
    End Function

    ''' <summary>
    ''' Lists every channel with 'remove': true whatever its price, so any previously sent channel
    ''' is cleared.
    ''' </summary>
    Function criar_json_excluir_tabela() As String
        Dim wc_json As String = "{'price_table':["
        Dim wc_linha = ""
        Dim wc_codigo = ""
        For i As Integer = 0 To tbRaiz.Rows.Count - 1
            With tbRaiz.Rows(i)
                wc_codigo = .Item("descricaomp")
                wc_linha = "{" & _
                           "'code': '" & wc_codigo & "'," & _
                           "'remove': true}"
                ' The comma is appended after every entry except the last row; an empty tbRaiz
                ' yields an empty array.
                If i <> tbRaiz.Rows.Count - 1 Then
                    wc_linha = wc_linha & ","
                End If
                wc_json = wc_json & wc_linha
            End With
        Next
        wc_json = wc_json & "]}"
        Return wc_json
    End Function

    ''' <summary>
    ''' Each channel must have both prices zero or both non-zero, and at least one channel must have
    ''' both non-zero. For example, preco 10 with precoesp 0 is rejected by the first check, and all
    ''' zeros are rejected by the count.
    ''' </summary>
    Function consiste_precos() As Boolean
        Dim wn_cont As Integer = 0
        For i As Integer = 0 To tbRaiz.Rows.Count - 1
            With tbRaiz.Rows(i)
                If (.Item("preco") = 0 And .Item("precoesp") <> 0) Or (.Item("preco") <> 0 And .Item("precoesp") = 0) Then
                    mensagem("Atenção!", "Deve ser preenchido o Preço e o Preço Especial para cada canal desejado.")
                    Return False
                End If
                If .Item("preco") <> 0 And .Item("precoesp") <> 0 Then
                    wn_cont = wn_cont + 1
                End If
            End With
        Next
        If wn_cont = 0 Then
            mensagem("Atenção!", "Informe pelo menos o preço para um canal de vendas.")
            Return False
        End If
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form without sending or saving anything.
        Me.Dispose()
    End Sub

End Class
