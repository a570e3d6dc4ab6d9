Partial Public Class frmCO_LeituraArquivo

    Private Sub navExcluirArquivo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirArquivo.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Deseja excluir o arquivo e a sua conciliação ?") Then Exit Sub

        Dim wn_codigoarquivo As Integer = tbArquivos.Rows(wn_linhadev(GridView1))("codigo")
        Dim dtAux As New DataTable
        Try
            exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal; any other value creates a remote
            ' client with criar_obj_web(0). Both calls return a table whose first row holds vf and
            ' mensagem.
            If wc_tipoacesso = "D" Then
                dtAux = WebServiceLocal.frmConciliacao_ApagarArquivo(wn_wregcliente, wn_codigoarquivo)
            Else
                Dim ws_ As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dtAux = ws_.frmConciliacao_ApagarArquivo(wn_wregcliente, wn_codigoarquivo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try

        ' A False vf shows the server's message and keeps the row, so the grid still matches the
        ' server.
        If dtAux.Rows(0)("vf") = False Then
            erro_comum(dtAux.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The row leaves the local table only after the server succeeds, and AcceptChanges removes
        ' it outright instead of leaving it marked Deleted.
        tbArquivos.Rows(wn_linhadev(GridView1)).Delete()
        tbArquivos.AcceptChanges()
    End Sub

    ' Same as navConciliar, against the WBuy orders of the store.
    Private Sub navWBuy_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navWBuy.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        With tbArquivos.Rows(wn_linhadev(GridView1))
            stConcilia.codigoarquivo = .Item("codigo")
            ' A file with no store asks the user to pick one. If confirmaloja stays False the
            ' handler stops; otherwise codigoloja is used as it stands after the dialog.
            If IsDBNull(.Item("cod_loja")) Then
                stConcilia.confirmaloja = False
                frmCO_LojasSelecionar.ShowDialog()
                If Not stConcilia.confirmaloja Then Exit Sub
            Else
                stConcilia.codigoloja = .Item("cod_loja")
            End If
            stConcilia.nomeloja = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", stConcilia.codigoloja)
            stConcilia.nomearquivo = .Item("nome")
            stConcilia.datainicio = .Item("dtinicio")
            stConcilia.datafinal = .Item("dtfinal")
            stConcilia.codadm = .Item("cod_adm")
            stConcilia.linhaarquivodataset = wn_linhadev(GridView1)
        End With
        ' The flag is set after every other field, right before frmCO_Conciliar opens and reads
        ' stConcilia.
        stConcilia.conciliacaowbuy = True

        frmCO_Conciliar.ShowDialog()
    End Sub

End Class
