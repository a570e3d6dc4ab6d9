''' <summary>
''' Pushes the new prices staged in frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco to stores,
''' either to every store loaded in the list or only to the ones ticked in a grid. On load it
''' fetches the store list into tbLoja, filtered on the ativoretaguarda column, and binds it to the
''' grid. The call goes through WebServiceLocal or through a SOAP client, chosen by wc_tipoacesso.
''' When the user applies, tbLoja and the staged product rows are copied into small DataTables and
''' sent to one of two server calls. Only the first row of the returned table, with its vf and
''' mensagem columns, decides success; on success wl_confirma is set and the form disposes itself.
''' </summary>
Public Class frmAtualizacaoGeralPrecosLojas

    ''' <summary>
    ''' Shared by every method below: holds the rows with codigo, fantasia and the marcar tick
    ''' column, and is the grid's data source after loading.
    ''' </summary>
    Dim tbLoja As New DataTable

    Private Sub frmAtualizacaoGeralPrecosLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If the store list cannot be loaded the form is disposed at once, and Return keeps the
        ' next lines from touching disposed controls.
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If

        ' Starts in "T" (all stores) mode with the grid disabled, because ticks are ignored on
        ' that path.
        optLoja.EditValue = "T"
        GridControl2.Enabled = False

    End Sub

    ''' <summary>
    ''' Describes the query as six DataTables filled by the tabelas_SELECT helpers, then runs it on
    ''' the server; returns False after showing an error when the call throws or comes back empty.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim dtTabela As New DataTable("tabelas")
        Dim dtcampo As New DataTable("campos")
        Dim dtjoin As New DataTable("join")
        Dim dtwhere As New DataTable("where")
        Dim dtorder As New DataTable("order")
        Dim dtgroup As New DataTable("group")

        Call tabelas_SELECT_criar(dtTabela, dtcampo, dtjoin, dtwhere, dtorder, dtgroup)

        Call tabelas_SELECT_inserirtabela(dtTabela, "loja", "loja", 0)
        Call tabelas_SELECT_inserircampos(dtcampo, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(dtcampo, "loja", "fantasia")
        ' A constant zero bit becomes the marcar column, so every store starts unticked and the
        ' grid gets a boolean column to tick.
        Call tabelas_SELECT_inserircampos(dtcampo, "loja", "cast(0 as bit) as marcar")
        Call tabelas_SELECT_inserirwhere(dtwhere, "loja", "ativoretaguarda", "Bit", 0, Today, "", 0, True, "=")
        Call tabelas_SELECT_inserirorder(dtorder, "loja", "fantasia")

        ' The table object is then replaced by the one returned from the server, which is why the
        ' binding source is set again below.
        tbLoja.Rows.Clear()

        Try

            Call exibir_aguardando()

            ' "D" uses WebServiceLocal directly; any other value builds a SOAP client with
            ' criar_obj_web(0), which replaces the instance created on the line before.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, dtTabela, dtcampo, dtwhere, dtjoin, dtorder, dtgroup)
            Else
                Dim webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservice = criar_obj_web(0)
                tbLoja = webservice.select_tabelas_padrao_unica(wn_wregcliente, dtTabela, dtcampo, dtwhere, dtjoin, dtorder, dtgroup)
            End If

            Call fechar_aguardando()

            ' An empty result counts as a failure, the same as an exception.
            If tb_Vazia(tbLoja) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            EscolhelojaBindingSource.DataSource = tbLoja

        Catch ex As Exception

            ' The wait indicator is closed here as well, since an exception skips the close inside
            ' the Try.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False

        End Try

        Return True

    End Function

    Private Sub navAplicar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAplicar.LinkClicked

        ' In "E" mode at least one store must be ticked; if every store is ticked the mode is
        ' switched to "T" so the all-stores update runs instead.
        If optLoja.EditValue = "E" Then

            If tem_loja_marcada() = False Then
                Call mensagem("Atenção!", "Selecione as lojas para a alteração de preços.")
                Return
            Else
                If todas_marcadas() = True Then
                    optLoja.EditValue = "T"
                End If
            End If

        End If

        If Not confirma("Atualizar", "Confirma atualização dos preços ?") Then
            Return
        End If

        If optLoja.EditValue = "T" Then 'redutor de custo apenas para  todas as bandeiras

            If atualizar_preco_padrao() Then

                Call mensagem("Atenção!", "Atualização efetuada com sucesso.")
                wl_confirma = True
                Me.Dispose()

            End If

        Else        'por loja

            If atualizar_preco_por_loja() Then

                Call mensagem("Atenção!", "Atualização efetuada com sucesso.")
                wl_confirma = True
                Me.Dispose()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sends every row of tbLoja, whatever its marcar value, together with the full price set of
    ''' each staged product to frmConsultaPreco_Confirma.
    ''' </summary>
    Function atualizar_preco_padrao() As Boolean

        Dim li_i As Integer
        Dim vf As Boolean = True
        Dim dstabela_base As New DataTable

        Dim dtLojas As New DataTable("lojas")
        dtLojas.Columns.Add("codigo", GetType(Int32))

        For li_i = 0 To tbLoja.Rows.Count - 1

            dtLojas.Rows.Add()

            ' Indexing by li_i works here only because exactly one row is added per pass, so both
            ' tables stay aligned.
            dtLojas.Rows(li_i)("codigo") = tbLoja.Rows(li_i)("codigo")

        Next

        dtLojas.AcceptChanges()

        Dim dtProdutos As New DataTable("produtos")
        dtProdutos.Columns.Add("codigo", GetType(Int32))
        dtProdutos.Columns.Add("precovenda", GetType(Single))
        dtProdutos.Columns.Add("precovendainicial", GetType(Single))
        dtProdutos.Columns.Add("precoparcelado", GetType(Single))
        dtProdutos.Columns.Add("precocusto", GetType(Single))
        dtProdutos.Columns.Add("cod_usuario", GetType(Int32))

        For li_i = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1

            dtProdutos.Rows.Add()

            With dtProdutos.Rows(dtProdutos.Rows.Count - 1)
                ' The product key sent is cod_modelocor, the sale price comes from preconovo, and
                ' each row is stamped with the current user's code.
                .Item("codigo") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("cod_modelocor")
                .Item("precovenda") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("preconovo")
                .Item("precovendainicial") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("precovendainicial")
                .Item("precoparcelado") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("precoparcelado")
                .Item("precocusto") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("precocusto")
                .Item("cod_usuario") = stUsuario.codigo
            End With

        Next

        dtProdutos.AcceptChanges()

        Dim wl_registro_existente As Boolean = False 'parcial – marca apenas os registros ja existentes a serem aplicados


        If wc_tipoacesso = "D" Then

            Try

                Call exibir_aguardando()

                dstabela_base = WebServiceLocal.frmConsultaPreco_Confirma(wn_wregcliente, dtProdutos, dtLojas, wl_registro_existente)

            Catch ex As Exception

                vf = False

            Finally

                Call fechar_aguardando()

            End Try

        Else

            Try

                Call exibir_aguardando()

                Dim webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservice = criar_obj_web(0)
                dstabela_base = webservice.frmConsultaPreco_Confirma(wn_wregcliente, dtProdutos, dtLojas, wl_registro_existente)

            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        ' vf is False only when the server call threw, so this message covers connection failures
        ' and not server-side rejections.
        If vf = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Only the first returned row is read; a False vf shows the server's own mensagem text and
        ' stops the success path.
        If dstabela_base.Rows(0)("vf") = False Then

            Call erro_comum(dstabela_base.Rows(0)("mensagem"))
            Return False

        End If

        Return True


    End Function

    ''' <summary>
    ''' Sends only the ticked stores and, for each staged product, just the new price as precoloja,
    ''' keyed by both cod_modelo and cod_modelocor, to frmPrecoPorLojaGeral_Salvar.
    ''' </summary>
    Function atualizar_preco_por_loja() As Boolean

        Dim li_i As Integer
        Dim vf As Boolean = True
        Dim dstabela_base As New DataTable

        Dim dtLojas As New DataTable("lojas")
        dtLojas.Columns.Add("codigo", GetType(Int32))

        For li_i = 0 To tbLoja.Rows.Count - 1

            ' Rows are added only for ticked stores, so the target index is Count - 1 and not
            ' li_i. For example, with 3 stores where the first and third are ticked, dtLojas ends
            ' with 2 rows.
            If tbLoja.Rows(li_i).Item("marcar") = True Then
                dtLojas.Rows.Add()
                dtLojas.Rows(dtLojas.Rows.Count - 1)("codigo") = tbLoja.Rows(li_i)("codigo")
            End If

        Next

        dtLojas.AcceptChanges()

        Dim dtProdutos As New DataTable("produtos")
        dtProdutos.Columns.Add("cod_modelo", GetType(Int32))
        dtProdutos.Columns.Add("cod_modelocor", GetType(Int32))
        dtProdutos.Columns.Add("precoloja", GetType(Single))

        For li_i = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1

            dtProdutos.Rows.Add()

            With dtProdutos.Rows(dtProdutos.Rows.Count - 1)
                .Item("cod_modelo") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("cod_modelo")
                .Item("cod_modelocor") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("cod_modelocor")
                .Item("precoloja") = frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(li_i).Item("preconovo")

            End With

        Next


        dtProdutos.AcceptChanges()

        If wc_tipoacesso = "D" Then

            Try

                Call exibir_aguardando()

                dstabela_base = WebServiceLocal.frmPrecoPorLojaGeral_Salvar(wn_wregcliente, dtProdutos, dtLojas)

            Catch ex As Exception

                vf = False

            Finally

                Call fechar_aguardando()

            End Try

        Else

            Try

                Call exibir_aguardando()

                Dim webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservice = criar_obj_web(0)
                dstabela_base = webservice.frmPrecoPorLojaGeral_Salvar(wn_wregcliente, dtProdutos, dtLojas)

            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If vf = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Same check as in the all-stores path: row 0's vf decides, and mensagem is shown on
        ' failure.
        If dstabela_base.Rows(0)("vf") = False Then

            Call erro_comum(dstabela_base.Rows(0)("mensagem"))
            Return False

        End If

        Return True


    End Function

    ''' <summary>
    ''' Stops at the first ticked row; an empty tbLoja returns False.
    ''' </summary>
    Function tem_loja_marcada() As Boolean

        Dim vf As Boolean = False

        For li_i As Integer = 0 To tbLoja.Rows.Count - 1

            If tbLoja.Rows(li_i).Item("marcar") = True Then
                vf = True
                Exit For
            End If

        Next

        Return vf

    End Function

    ''' <summary>
    ''' vf starts True and flips at the first unticked row, so an empty tbLoja also counts as all
    ''' ticked. For example, ticks of True, False, True give False at the second row.
    ''' </summary>
    Function todas_marcadas() As Boolean

        Dim vf As Boolean = True

        For li_i As Integer = 0 To tbLoja.Rows.Count - 1

            If tbLoja.Rows(li_i).Item("marcar") = False Then
                vf = False
                Exit For
            End If

        Next

        Return vf

    End Function

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked

        marca_desmarca_lojas(True)

    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked

        marca_desmarca_lojas(False)

    End Sub

    ''' <summary>
    ''' Writes the tick straight into tbLoja, so the bound grid shows the change; the result is
    ''' always True and the callers ignore it.
    ''' </summary>
    Function marca_desmarca_lojas(ByVal wl_marca As Boolean) As Boolean

        For li_i As Integer = 0 To tbLoja.Rows.Count - 1

            With tbLoja.Rows(li_i)
                .Item("marcar") = wl_marca
            End With

        Next

        Return True

    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged

        ' The grid is editable only in per-store mode, which keeps ticks from being changed while
        ' they would be ignored.
        If optLoja.EditValue = "T" Then
            GridControl2.Enabled = False
        Else
            GridControl2.Enabled = True
        End If


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closes without setting wl_confirma, unlike the success paths of navAplicar.
        Me.Dispose()

    End Sub
End Class
