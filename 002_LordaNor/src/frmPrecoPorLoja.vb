''' <summary>
''' Shows and edits the prices of the current model (stModelo) for each store and color combination.
''' On load it fetches saved prices through either WebServiceLocal or a SOAP client, chosen by
''' wc_tipoacesso. It builds a full grid of store × color rows in DsProduto.preco_loja, using the
''' store and color tables held by frmConsultaPreco, and overlays the saved prices on it. A copy
''' taken right after loading (tbInicio) is the baseline that verifica_alteracao compares against,
''' both when saving and when leaving. Saving sends the non-zero prices together with the full store
''' and color code lists, and closes the form only when the service reports success.
''' </summary>
Public Class frmPrecoPorLoja
    Private tbPrecoLoja As New DataTable
    Private tbInicio As New DataTable

    Private Sub frmPrecoPorLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the fetch fails, the form is disposed before any grid rows are built.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
        LabelControl1.Text = stModelo.descr_modelo
        carregar_tabela_local()
        ' The snapshot is taken after AcceptChanges. verifica_alteracao compares rows by position,
        ' so rows must not be added, removed or reordered after this point.
        tbInicio = DsProduto.preco_loja.Copy
        GridView1.CollapseAllGroups()
    End Sub

    Function carrega_datasets() As Boolean
        tbPrecoLoja.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" selects the WebServiceLocal path; any other value goes through the SOAP client
            ' returned by criar_obj_web(0), which replaces the instance created on the line
            ' before.
            If wc_tipoacesso = "D" Then
                tbPrecoLoja = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "preco_loja", "codigo", "cod_modelo", stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPrecoLoja = ws.carrega_cadastro_padrao_int(wn_wregcliente, "preco_loja", "codigo", "cod_modelo", stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' A result that tb_Vazia rejects counts as a load failure, so the caller disposes the
            ' form.
            If tb_Vazia(tbPrecoLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function carregar_tabela_local() As Boolean
        Dim x, y As Integer
        ' Rebuilds the grid from scratch with one zero-priced row for each store and color,
        ' ordered by store and then by color. For example, 3 stores and 4 colors give 12 rows.
        DsProduto.preco_loja.Rows.Clear()
        For x = 0 To frmConsultaPreco.tbloja.Rows.Count - 1
            For y = 0 To frmConsultaPreco.tbmodelo_cor.Rows.Count - 1
                DsProduto.preco_loja.Rows.Add()
                With DsProduto.preco_loja.Rows(DsProduto.preco_loja.Rows.Count - 1)
                    .Item("cod_modelo") = stModelo.cod_modelo
                    .Item("cod_modelocor") = frmConsultaPreco.tbmodelo_cor.Rows(y).Item("codigo")
                    .Item("cod_loja") = frmConsultaPreco.tbloja.Rows(x).Item("codigo")
                    .Item("precoloja") = 0
                    .Item("cor_aux") = frmConsultaPreco.tbmodelo_cor.Rows(y).Item("cor_aux")
                    .Item("fantasia") = frmConsultaPreco.tbloja.Rows(x).Item("fantasia")
                End With
            Next
        Next

        ' Each saved row is matched against every grid row on both color and store code. Each
        ' match copies the saved price and flags that store's name.
        For x = 0 To tbPrecoLoja.Rows.Count - 1
            For y = 0 To DsProduto.preco_loja.Rows.Count - 1
                With DsProduto.preco_loja.Rows(y)
                    If .Item("cod_modelocor") = tbPrecoLoja.Rows(x).Item("cod_modelocor") And .Item("cod_loja") = tbPrecoLoja.Rows(x).Item("cod_loja") Then
                        .Item("precoloja") = tbPrecoLoja.Rows(x).Item("precoloja")
                        coloca_asterisco(.Item("cod_loja"))
                    End If
                End With
            Next
        Next
        ' Marks the rebuilt table as unchanged, so the rows added and edited here are not treated
        ' as pending edits.
        DsProduto.preco_loja.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Appends " (*)" to the fantasia value of every row of the given store. The existence check
    ''' stops the mark from being added twice when a store has saved prices for several colors.
    ''' </summary>
    Function coloca_asterisco(wn_codloja As Integer) As Boolean
        Dim x As Integer
        Dim cnome_loja As String = ""
        For x = 0 To DsProduto.preco_loja.Rows.Count - 1
            With DsProduto.preco_loja.Rows(x)
                If .Item("cod_loja") = wn_codloja Then
                    cnome_loja = .Item("fantasia")
                    If Not verificar_texto_existe_string(cnome_loja, "(*)") Then
                        .Item("fantasia") = .Item("fantasia") & " (*)"
                    End If
                End If
            End With
        Next
        Return True
    End Function

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' Commits any cell still being edited in the grid, so the comparison and the saved data
        ' include it.
        PrecolojaBindingSource.EndEdit()
        If Not verifica_alteracao() Then
            mensagem("Atenção!", "Não houve alteração de preços.")
            Exit Sub
        End If
        Dim lRetorno As Boolean = True
        Dim tb As New DataTable
        Dim x As Integer
        Dim tb_lojas As New DataTable("lojas")
        tb_lojas.Columns.Add("codigo", GetType(Integer))
        For x = 0 To frmConsultaPreco.tbloja.Rows.Count - 1
            tb_lojas.Rows.Add()
            tb_lojas.Rows(x).Item("codigo") = frmConsultaPreco.tbloja.Rows(x).Item("codigo")
        Next
        tb_lojas.AcceptChanges()
        'Tabela Preço
        Dim tb_produto As New DataTable("produtos")

        tb_produto.Columns.Add("cod_modelocor", GetType(Integer))
        tb_produto.Columns.Add("cod_loja", GetType(Integer))
        tb_produto.Columns.Add("precoloja", GetType(Single))
        ' Only rows with a non-zero price go into tb_produto. A price set back to 0 is therefore
        ' absent from it, while tb_lojas and tb_modelocor still list every store and color.
        For x = 0 To DsProduto.preco_loja.Rows.Count - 1
            If DsProduto.preco_loja.Rows(x).Item("precoloja") <> 0 Then
                tb_produto.Rows.Add()
                With tb_produto.Rows(tb_produto.Rows.Count - 1)
                    .Item("cod_modelocor") = DsProduto.preco_loja.Rows(x).Item("cod_modelocor")
                    .Item("cod_loja") = DsProduto.preco_loja.Rows(x).Item("cod_loja")
                    .Item("precoloja") = DsProduto.preco_loja.Rows(x).Item("precoloja")
                End With
            End If
        Next
        tb_produto.AcceptChanges()

        Dim tb_modelocor As New DataTable("modelocor")
        tb_modelocor.Columns.Add("cod_modelocor", GetType(Integer))
        For x = 0 To frmConsultaPreco.tbmodelo_cor.Rows.Count - 1
            With frmConsultaPreco.tbmodelo_cor.Rows(x)
                tb_modelocor.Rows.Add()
                ' Indexing by x works because exactly one row is added in each pass.
                tb_modelocor.Rows(x).Item("cod_modelocor") = .Item("codigo")
            End With
        Next
        tb_modelocor.AcceptChanges()

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmPrecoPorLoja_Salvar(wn_wregcliente, tb_produto, tb_lojas, tb_modelocor, stModelo.cod_modelo)
            Catch ex As Exception
                lRetorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmPrecoPorLoja_Salvar(wn_wregcliente, tb_produto, tb_lojas, tb_modelocor, stModelo.cod_modelo)
            Catch ex As Exception
                lRetorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception from either service path ends up here as the same connection message, and
        ' the exception text is not shown.
        If Not lRetorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service result's first row carries the outcome. If vf is False, its mensagem is
        ' shown and the form stays open with the edits kept.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        Me.Dispose()
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        PrecolojaBindingSource.EndEdit()
        If verifica_alteracao() Then
            If Not confirma("Sair", "Deseja sair sem salvar as alterações ?") Then
                Exit Sub
            End If
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Compares each price with the row at the same index in tbInicio and stops at the first
    ''' difference. For example, changing row 5 from 0 to 12.5 returns True. Both tables must hold
    ''' the same number of rows in the same order.
    ''' </summary>
    Function verifica_alteracao() As Boolean
        Dim retorno As Boolean = False
        Dim x As Integer
        For x = 0 To DsProduto.preco_loja.Rows.Count - 1
            With DsProduto.preco_loja.Rows(x)
                If .Item("precoloja") <> tbInicio.Rows(x).Item("precoloja") Then
                    retorno = True
                    Exit For
                End If
            End With
        Next
        Return retorno
    End Function

End Class
