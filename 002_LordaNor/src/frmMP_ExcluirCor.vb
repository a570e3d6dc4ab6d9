''' <summary>
''' A form for deleting one color of a marketplace model. When it loads, it fetches the model, its
''' colors, their products, the parameters and the old child SKUs in a single service call into ds,
''' and shows the colors in the grid. When a color is selected, the form blocks the default color
''' and asks for confirmation. It then works out which codes to pass to
''' rotinas_plugg.apagar_produto_pluggto, deletes the color row through apagar_lordanor, and closes
''' only if that delete succeeds. The selection handler and retornar_skuantigo_filho both read ds,
''' so the load must succeed first.
''' </summary>
Public Class frmMP_ExcluirCor
    ''' <summary>
    ''' Filled once by carrega_dataset and read by every later step, which looks up tables by the
    ''' names given in the SELECT description.
    ''' </summary>
    Dim ds As New DataSet
    Private Sub frmMP_ExcluirCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form inside Load, so it is never shown with an empty grid.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub
    Public Function carrega_dataset() As Boolean
        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        Dim wc_join As New DataTable("join")
        Dim wc_where As New DataTable("where")
        Dim wc_order As New DataTable("order")
        Dim wc_group As New DataTable("group")
        ' Creates the six description tables. Each block below adds one result table, its fields,
        ' an optional join and its filters.
        tabelas_SELECT_criar(wc_tabelas, wc_campos, wc_join, wc_where, wc_order, wc_group)

        tabelas_SELECT_inserirtabela(wc_tabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(wc_campos, "mp_modelo", "*")
        ' The model and color filters use stMarketPlace.codmodelomp, so it must be set before the
        ' form opens.
        tabelas_SELECT_inserirwhere(wc_where, "mp_modelo", "codigo", "Int", stMarketPlace.codmodelomp, Today(), "", 0, False, "=")

        tabelas_SELECT_inserirtabela(wc_tabelas, "mp_modelo_cor", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(wc_campos, "mp_modelo_cor", "*")
        tabelas_SELECT_inserirwhere(wc_where, "mp_modelo_cor", "cod_modelomp", "Int", stMarketPlace.codmodelomp, Today(), "", 0, False, "=")

        tabelas_SELECT_inserirtabela(wc_tabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(wc_campos, "produto", "produto.cod_modelocor,codbarras")
        ' Joining to mp_modelo_cor lets the cod_modelomp filter below select products of this
        ' model only.
        tabelas_SELECT_inserirjoin(wc_join, "produto", "inner join mp_modelo_cor on produto.cod_modelocor=mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserirwhere(wc_where, "produto", "cod_modelomp", "Int", stMarketPlace.codmodelomp, Today(), "", 0, False, "=")

        ' This table has no filter, and only its first row is read later.
        tabelas_SELECT_inserirtabela(wc_tabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(wc_campos, "mp_parametros", "*")

        tabelas_SELECT_inserirtabela(wc_tabelas, "mp_filhoantigo", "mp_filhoantigo", 0)
        tabelas_SELECT_inserircampos(wc_campos, "mp_filhoantigo", "*")
        ' This table is filtered on stMarketPlace.codmodelo, not codmodelomp.
        tabelas_SELECT_inserirwhere(wc_where, "mp_filhoantigo", "cod_modelo", "Int", stMarketPlace.codmodelo, Today(), "", 0, False, "=")

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the local service is used. Any other value goes through
            ' the SOAP client returned by criar_obj_web(0), which replaces the instance created
            ' just before.
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                ds = wws.select_tabelas_padrao(wn_wregcliente, wc_tabelas, wc_campos, wc_where, wc_join, wc_order, wc_group)
            End If
            fechar_aguardando()
            ' A reply with no tables counts as failure even though no exception was raised.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpmodelocorBindingSource.DataSource = ds.Tables("mp_modelo_cor")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' wn_linhadev maps the focused grid row to the row index used in mp_modelo_cor.
        If linha_valida(GridView1) = False Then Exit Sub
        With ds.Tables("mp_modelo_cor").Rows(wn_linhadev(GridView1))
            ' A default color is never deleted, and nothing is sent to the remote routines for it.
            If .Item("padrao") = True Then
                mensagem("Atenção!", "Cor PADRÃO não pode ser excluída.")
                Exit Sub
            End If
            If Not confirma("Excluir", "Pode excluir cor: " & .Item("cormp") & " ?") Then
                Exit Sub
            End If
            Dim wn_cod_modelocor As Integer = .Item("cod_modelocor")
            Dim wn_codigo As Integer = .Item("codigo")
            Dim wlSkuantigo As Boolean = False
            If ds.Tables("mp_parametros").Rows(0).Item("skuantigo") = True Then wlSkuantigo = True
            Dim wlUsarSkuAntigo As Boolean = False
            ' A single color-level SKU is sent only when usarskuantigo is true and skuantigo
            ' equals "NETV_COR_DIFERENTE". Otherwise, one code is sent per product.
            If ds.Tables("mp_modelo").Rows(0).Item("usarskuantigo") = True Then
                If ds.Tables("mp_modelo").Rows(0).Item("skuantigo") = "NETV_COR_DIFERENTE" Then
                    wlUsarSkuAntigo = True
                End If
            End If
            Dim wc_codbarras As String
            If wlUsarSkuAntigo = True Then
                wc_codbarras = ds.Tables("mp_modelo_cor").Rows(wn_linhadev(GridView1))("skucorantigo")
                rotinas_plugg.apagar_produto_pluggto(wc_codbarras)
            Else
                ' For example, if three produto rows have cod_modelocor 12, three codes are
                ' passed. Each is first swapped for its mp_filhoantigo SKU when the parameter flag
                ' is set.
                For wn_cont1 As Integer = 0 To ds.Tables("produto").Rows.Count - 1
                    With ds.Tables("produto").Rows(wn_cont1)
                        If .Item("cod_modelocor") = wn_cod_modelocor Then
                            wc_codbarras = .Item("codbarras")
                            If wlSkuantigo = True Then
                                wc_codbarras = retornar_skuantigo_filho(wc_codbarras)
                            End If
                            rotinas_plugg.apagar_produto_pluggto(wc_codbarras)
                        End If
                    End With
                Next
            End If

            ' The remote removals run before this delete. If the delete fails, they are not undone
            ' and the form stays open.
            If apagar_lordanor(wn_codigo) = True Then
                Me.Dispose()
            End If
        End With
    End Sub
    Public Function apagar_lordanor(ByVal wn_codigo As Integer) As Boolean
        Dim wc_tabelas As New DataTable("tabelas")
        Dim wc_campos As New DataTable("campos")
        tabelas_IUD_criar(wc_tabelas, wc_campos)
        tabelas_IUD_inserirtabela(wc_tabelas, "delete", "mp_modelo_cor", "codigo", wn_codigo)
        Dim wlOK As Boolean = True
        Dim wc_retorno As New DataTable
        ' Any exception only clears wlOK, and Finally closes the wait indicator in both branches.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wc_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wc_tabelas, wc_campos, "", "", 0)
            Catch ex As Exception
                wlOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                wc_retorno = wws.atualizar_tabelas_padrao(wn_wregcliente, wc_tabelas, wc_campos, "", "", 0)
            Catch ex As Exception
                wlOK = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wlOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The first row of the server reply reports success in vf and the reason in mensagem.
        If wc_retorno.Rows(0).Item("vf") = False Then
            erro_comum(wc_retorno.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the first matching old SKU, or the barcode unchanged when no mp_filhoantigo row
    ''' matches.
    ''' </summary>
    Public Function retornar_skuantigo_filho(ByVal wc_codbarras As String) As String
        Dim wc_retorno As String = wc_codbarras
        For wn_cont1 As Integer = 0 To ds.Tables("mp_filhoantigo").Rows.Count - 1
            With ds.Tables("mp_filhoantigo").Rows(wn_cont1)
                If .Item("codbarras") = wc_codbarras Then
                    wc_retorno = .Item("skuantigo")
                    Exit For
                End If
            End With
        Next
        Return wc_retorno
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without changing anything.
        Me.Dispose()
    End Sub
End Class
