' Edits the tracking code of the order selected in the frmMP_Pedidos grid. On load the box shows
' that row's codigorastreio. On confirm, the trimmed text is sent to the server as an mp_pedido
' update keyed by the row's codigo. Only after the server reports success is the local row changed
' and the form closed.
Imports DevExpress.XtraEditors

Public Class frmMP_EditarRastreio

    Private Sub frmMP_EditarRastreio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtDescricao.Text = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("codigorastreio").ToString()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wn_codigo As Integer = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("codigo")
        txtDescricao.Text = Trim(txtDescricao.Text)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        ' tabelas_IUD_criar prepares the two tables that the following inserirtabela and
        ' inserircampo calls fill.
        tabelas_IUD_criar(tabelas, campos)

        tabelas_IUD_inserirtabela(tabelas, "update", "mp_pedido", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(campos, "mp_pedido", "codigorastreio", "String", 0, Today, txtDescricao.Text, 0, False)

        Dim wb_ws As Boolean = True
        Dim wds_have As New DataTable

        ' With "D" the update goes through WebServiceLocal; any other value builds a SOAP client
        ' with criar_obj_web.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wds_have = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                ' Any exception counts as a connection failure, and Finally still closes the
                ' waiting indicator.
                wb_ws = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobj_ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobj_ws = criar_obj_web(0)
                wds_have = wobj_ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wb_ws = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wb_ws = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row holds the vf success flag and the mensagem shown when it is False.
        If wds_have.Rows(0).Item("vf") = False Then
            erro_comum(wds_have.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Writing locally only after the server accepts keeps the grid matching the server.
        frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("codigorastreio") = txtDescricao.Text

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves both the dataset and the server untouched.
        Me.Dispose()
    End Sub

End Class
