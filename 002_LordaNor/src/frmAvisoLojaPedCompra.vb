''' <summary>
''' Lets the user edit a general notice and per-store notices for the current purchase order,
''' stPedido.codigo. On load, one batched request fetches the store list, the order's general notice
''' and its existing store notices, then one grid row per store is built in
''' DsCompra.pedcompra_avisoloja. Saving sends the trimmed general text plus only the non-blank
''' store notices, and the form closes only when the server reports success. dsTabelas is loaded by
''' carrega_dataset and then read by preencher_aviso, so loading must succeed first.
''' </summary>
Public Class frmAvisoLojaPedCompra
    Dim dsTabelas As New DataSet

    Private Sub frmAvisoLojaPedCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtGeral.Text = ""
        ' Clearing matters because preencher_aviso addresses rows by index i and assumes this
        ' table starts empty.
        DsCompra.pedcompra_avisoloja.Rows.Clear()


        ' On failure the form disposes itself and stops, because the later steps read tables by
        ' name that would not exist.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


        ' More than 10 stores gives compact 27-pixel rows: 12 stores gives 27, while 10 or fewer
        ' gives 52.
        If dsTabelas.Tables("loja").Rows.Count > 10 Then
            GridView1.RowHeight = 27
        Else
            GridView1.RowHeight = 52
        End If

        preencher_aviso()


    End Sub
    Function carrega_dataset() As Boolean

        ' carrega datatable com comando select
        Dim dt As New dsApoio.TabelasSelectDataTable

        ' Stores are fetched unfiltered and ordered by fantasia, while the next two tables are
        ' filtered by cod_pedcompra equal to the current order code.
        inserir_pedido_select(dt, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")

        inserir_pedido_select(dt, "pedcompra_aviso", "pedcompra_aviso", "*", "cod_pedcompra", stPedido.codigo, "", 0, "codigo", "", "")

        inserir_pedido_select(dt, "pedcompra_avisoloja", "pedcompra_avisoloja", "*", "cod_pedcompra", stPedido.codigo, "", 0, "codigo", "", "")

        ' The table names given above become the keys that the rest of the form uses to look up
        ' tables in dsTabelas.
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            ' "D" routes the call to WebServiceLocal, and any other value uses the SOAP client
            ' returned by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, dt)
            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, dt)

            End If

            fechar_aguardando()
            ' An empty result is reported here rather than failing later on a missing table.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            Return True
        Catch ex As Exception
            ' The wait indicator is closed on the error path too.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Function preencher_aviso() As Boolean

        If dsTabelas.Tables("pedcompra_aviso").Rows.Count <> 0 Then

            ' Only the first notice row is read, and a null obs leaves txtGeral blank as set on
            ' load.
            If IsDBNull(dsTabelas.Tables("pedcompra_aviso").Rows(0).Item("obs")) = False Then
                txtGeral.Text = Trim(dsTabelas.Tables("pedcompra_aviso").Rows(0).Item("obs"))
            End If

        End If

        Dim i As Integer
        For i = 0 To dsTabelas.Tables("loja").Rows.Count - 1

            Dim row_loja As DataRow = dsTabelas.Tables("loja").Rows(i)

            With row_loja

                ' Grid row i matches store row i because the table was cleared on load.
                DsCompra.pedcompra_avisoloja.Rows.Add()
                DsCompra.pedcompra_avisoloja.Rows(i)("cod_loja") = .Item("codigo")
                DsCompra.pedcompra_avisoloja.Rows(i)("fantasia") = .Item("fantasia")
                ' find_dataset fetches the saved obs whose cod_loja equals this store's code.
                DsCompra.pedcompra_avisoloja.Rows(i)("obs") = find_dataset(dsTabelas.Tables("pedcompra_avisoloja"), "cod_loja", "obs", CInt(.Item("codigo")))


            End With

        Next i

        Return True

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If confirma("Salvar", "Pode salvar os avisos ?") = False Then
            Exit Sub
        End If


        Dim dt_avisos As New DataTable("avisos")
        dt_avisos.Columns.Add("cod_loja", GetType(Integer))
        dt_avisos.Columns.Add("obs", GetType(String))

        Dim i As Integer
        For i = 0 To DsCompra.pedcompra_avisoloja.Rows.Count - 1

            Dim row_aviso As DataRow = DsCompra.pedcompra_avisoloja.Rows(i)
            With row_aviso

                ' Null or whitespace-only notices are skipped: with 5 stores and 2 filled notices,
                ' 2 rows are sent.
                If IsDBNull(.Item("obs")) Then
                Else

                    If Trim(.Item("obs")) <> "" Then
                        dt_avisos.Rows.Add()
                        dt_avisos.Rows(dt_avisos.Rows.Count - 1)("cod_loja") = .Item("cod_loja")
                        dt_avisos.Rows(dt_avisos.Rows.Count - 1)("obs") = Trim(.Item("obs"))
                    End If
                End If


            End With

        Next


        dt_avisos.AcceptChanges()

        txtGeral.Text = Trim(txtGeral.Text)


        ' vf is cleared only when the call throws; a rejection from the server is checked
        ' separately below.
        Dim vf As Boolean = True
        Dim dt_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dt_retorno = WebServiceLocal.frmAvisoLoja_salvar(wn_wregcliente, stPedido.codigo, txtGeral.Text, dt_avisos)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt_retorno = ws.frmAvisoLoja_salvar(wn_wregcliente, stPedido.codigo, txtGeral.Text, dt_avisos)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries vf and mensagem, and on rejection the form stays open so
        ' the edits are kept.
        If dt_retorno.Rows(0).Item("vf") = False Then
            erro_comum(dt_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If


        Me.Dispose()

    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        If confirma("Limpar", "Pode limpar avisos das lojas ?") = False Then
            Exit Sub
        End If
        Dim i As Integer
        For i = 0 To DsCompra.pedcompra_avisoloja.Rows.Count - 1

            Dim row_aviso As DataRow = DsCompra.pedcompra_avisoloja.Rows(i)
            With row_aviso
                ' An empty string is later treated as blank by save, so cleared stores are not
                ' sent.
                .Item("obs") = ""
            End With

        Next


    End Sub

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' Only the general text is cleared, and the store notices are left as they are.
        txtGeral.Text = ""
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If confirma("Sair", "Pode sair sem salvar ?") = False Then
            Exit Sub
        End If
        ' The form is disposed without sending anything once the user confirms.
        Me.Dispose()
    End Sub
End Class
