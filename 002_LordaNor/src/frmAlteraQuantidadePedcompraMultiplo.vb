''' <summary>
''' Lets the user change the ordered quantity of several purchase-order items at once. On load, the
''' rows marked in frmPedidoCompraAjustes.tbPedcompra_item_ajustes are copied into the local
''' DsCompra table, where the grid edits them. Saving runs a fixed chain: check received against
''' ordered, collect the changed rows into tbEnvio, ask for confirmation, and send them to the
''' server. Only when the server reports success are the new qtde and saldo written back into the
''' parent form's table and wl_confirma set. Leaving through navSair discards the edits, because
''' they only ever lived in the local copy.
''' </summary>
Public Class frmAlteraQuantidadePedcompraMultiplo

    ''' <summary>
    ''' Holds one row per changed item (codigo, new qtde, new saldo). It is filled by
    ''' houve_alteracao_qtd and then read by alterar_quantidade_multipla and
    ''' acertar_pai_alteracao_qtd, so those two depend on it being built first.
    ''' </summary>
    Dim tbEnvio As New Data.DataTable
    Private Sub frmAlteraQuantidadePedcompraMultiplo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The field outlives a single load, so the columns are created only the first time; later
        ' loads just empty the rows, since adding an existing column name again would throw.
        If tbEnvio.Columns.Count = 0 Then
            tbEnvio.Columns.Add("codigo", GetType(Integer))
            tbEnvio.Columns.Add("qtde", GetType(Integer))
            tbEnvio.Columns.Add("saldo", GetType(Integer))
        Else
            tbEnvio.Rows.Clear()
        End If

        ' The binding sources point at the parent form's tables, so the grid works from the same
        ' lookup data the parent uses.
        TamanhoBindingSource.DataSource = frmPedidoCompraAjustes.tbTamanho
        LojaBindingSource.DataSource = frmPedidoCompraAjustes.tbLoja
        ModelocorBindingSource.DataSource = frmPedidoCompraAjustes.tbModelo_cor
        ModeloBindingSource.DataSource = frmPedidoCompraAjustes.tbModelo
        ' Only rows with marcar True are copied. recebido and saldo travel with qtde because
        ' validation and the new saldo both need recebido.
        DsCompra.pedcompra_item_ajustes.Rows.Clear()
        For n As Integer = 0 To frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows.Count - 1
            Dim row As Data.DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(n)
            If row.Item("marcar") = True Then
                DsCompra.pedcompra_item_ajustes.Rows.Add()
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("codigo") = row.Item("codigo")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("cod_loja") = row.Item("cod_loja")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("cod_modelo") = row.Item("cod_modelo")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("cod_modelocor") = row.Item("cod_modelocor")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("cod_tamanho") = row.Item("cod_tamanho")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("qtde") = row.Item("qtde")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("recebido") = row.Item("recebido")
                DsCompra.pedcompra_item_ajustes.Rows(DsCompra.pedcompra_item_ajustes.Rows.Count - 1).Item("saldo") = row.Item("saldo")
            End If
        Next n
        GridView2.ExpandAllGroups()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' houve_alteracao_qtd only appends, so without this clear a second save after a failed one
        ' would send every change twice.
        tbEnvio.Rows.Clear()
        If recebido_maior_pedido() Then
            mensagem("Atenção!", "Quantidade Recebida não pode ser maior que Quantidade Pedida.")
            Exit Sub
        End If
        If houve_alteracao_qtd() = False Then
            mensagem("Atenção!", "Não houve alteração de quantidade.")
            Exit Sub
        End If
        If confirma("Salvar", "Confirma alteração ?") = False Then
            Exit Sub
        End If
        If alterar_quantidade_multipla() = False Then
            Exit Sub
        End If
        ' This is reached only after a successful server call, so the parent table never shows
        ' quantities the server rejected.
        acertar_pai_alteracao_qtd()
        wl_confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The first loop turns an emptied qtde cell into 0 in the grid data itself, so the comparison
    ''' never meets DBNull. For example, recebido 5 with qtde cleared becomes 5 &gt; 0, and the save
    ''' is blocked.
    ''' </summary>
    Function recebido_maior_pedido() As Boolean
        Dim result As Boolean = False
        For n As Integer = 0 To DsCompra.pedcompra_item_ajustes.Rows.Count - 1
            Dim row As Data.DataRow = DsCompra.pedcompra_item_ajustes.Rows(n)
            If IsDBNull(row.Item("qtde")) Then
                row.Item("qtde") = 0
            End If
        Next n
        For n As Integer = 0 To DsCompra.pedcompra_item_ajustes.Rows.Count - 1
            Dim row As Data.DataRow = DsCompra.pedcompra_item_ajustes.Rows(n)
            If row.Item("recebido") > row.Item("qtde") Then
                result = True
                Exit For
            End If
        Next n
        recebido_maior_pedido = result
    End Function
    ''' <summary>
    ''' Matches each marked parent row to its local copy by codigo and records only rows whose qtde
    ''' differs. Example: parent qtde 10, edited to 12, recebido 4 gives a tbEnvio row with qtde 12
    ''' and saldo 8.
    ''' </summary>
    Function houve_alteracao_qtd() As Boolean
        Dim result As Boolean = False
        For n As Integer = 0 To frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows.Count - 1
            Dim xrow As Data.DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(n)
            If xrow.Item("marcar") = True Then
                For i As Integer = 0 To DsCompra.pedcompra_item_ajustes.Rows.Count - 1
                    Dim row As Data.DataRow = DsCompra.pedcompra_item_ajustes.Rows(i)
                    If xrow.Item("codigo") = row.Item("codigo") Then
                        If xrow.Item("qtde") <> row.Item("qtde") Then
                            tbEnvio.Rows.Add()
                            tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("codigo") = xrow.Item("codigo")
                            tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("qtde") = row.Item("qtde")
                            tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("saldo") = row.Item("qtde") - row.Item("recebido")
                            result = True
                        End If
                    End If
                Next i
            End If
        Next n
        ' Marks the collected rows Unchanged before they are copied for sending.
        tbEnvio.AcceptChanges()
        houve_alteracao_qtd = result
    End Function
    ''' <summary>
    ''' Copies qtde and saldo from tbEnvio into the parent rows with the same codigo. AcceptChanges
    ''' then leaves those parent rows in the Unchanged state.
    ''' </summary>
    Function acertar_pai_alteracao_qtd() As Boolean
        Dim result As Boolean = False
        For n As Integer = 0 To tbEnvio.Rows.Count - 1
            For i As Integer = 0 To frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows.Count - 1
                Dim row As Data.DataRow = frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows(i)
                If tbEnvio.Rows(n).Item("codigo") = row.Item("codigo") Then
                    row.Item("qtde") = tbEnvio.Rows(n).Item("qtde")
                    row.Item("saldo") = tbEnvio.Rows(n).Item("saldo")
                End If
            Next i
        Next n
        frmPedidoCompraAjustes.tbPedcompra_item_ajustes.AcceptChanges()
        acertar_pai_alteracao_qtd = result
    End Function
    Function alterar_quantidade_multipla() As Boolean
        ' tbEnvio has no table name, so a named copy with the same three columns is built to pass
        ' to the call.
        Dim tbEnvio2 As New Data.DataTable("envio")
        tbEnvio2.Columns.Add("codigo", GetType(Integer))
        tbEnvio2.Columns.Add("qtde", GetType(Integer))
        tbEnvio2.Columns.Add("saldo", GetType(Integer))
        For n As Integer = 0 To tbEnvio.Rows.Count - 1
            tbEnvio2.Rows.Add()
            With tbEnvio2.Rows(n)
                .Item("codigo") = tbEnvio.Rows(n).Item("codigo")
                .Item("qtde") = tbEnvio.Rows(n).Item("qtde")
                .Item("saldo") = tbEnvio.Rows(n).Item("saldo")
            End With
        Next n
        tbEnvio2.AcceptChanges()

        Dim tbAux As New Data.DataTable
        Dim vF As Boolean = True
        ' Access type "D" calls the routine directly; any other type goes through the SOAP client
        ' from criar_obj_web(0). An exception on either path only clears vF, and it is reported as
        ' a connection failure.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbAux = frmAlteraQuantidadePedCompra_lista(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, tbEnvio2)
            Catch ex As Exception
                vF = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbAux = svc.frmAlteraQuantidadePedCompra_lista(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, tbEnvio2)
            Catch ex As Exception
                vF = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vF = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            alterar_quantidade_multipla = False
        Else
            ' The reply's first row carries vf and mensagem. When vf is False, the server's own
            ' message is shown and the save stops before the parent table is touched.
            If tbAux.Rows(0).Item("vf") = False Then
                erro_comum(tbAux.Rows(0).Item("mensagem"))
                alterar_quantidade_multipla = False
            Else
                alterar_quantidade_multipla = True
            End If
        End If
    End Function

    ''' <summary>
    ''' Closing here leaves the parent table as it was, because edits were made only in DsCompra.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
