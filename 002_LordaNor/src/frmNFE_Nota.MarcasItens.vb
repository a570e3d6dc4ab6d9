Imports DevExpress.XtraBars
Partial Public Class frmNFE_Nota

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        ' The brand of each item's product (codigoproduto holds its barcode) is added at the end of
        ' the item's description.
        If DsNFE.nfe_itens.Rows.Count = 0 Then Exit Sub
        Dim tbCodigos As New DataTable("codigos")
        tbCodigos.Columns.Add("codbarras", GetType(String))
        For Each rw As DataRow In DsNFE.nfe_itens.Rows
            tbCodigos.Rows.Add(Trim(rw("codigoproduto") & ""))
        Next

        Dim tbMarcas As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarcas = WebServiceLocal.nfeMarcasItens(wn_wregcliente, tbCodigos)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbMarcas = svc.nfeMarcasItens(wn_wregcliente, tbCodigos)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        If tb_Vazia(tbMarcas) Then
            erro_comum("Não foi possível carregar as marcas dos produtos.")
            Exit Sub
        End If

        ' One brand row is returned for each item, in the items' order.
        For i As Integer = 0 To DsNFE.nfe_itens.Rows.Count - 1
            Dim wc_marca As String = Trim(tbMarcas.Rows(i)("marca") & "")
            If wc_marca = "" Then Continue For
            With DsNFE.nfe_itens.Rows(i)
                .Item("descricaoproduto") = Mid(Trim(.Item("descricaoproduto") & "") & " " & wc_marca, 1, 100)
            End With
        Next
    End Sub

End Class
