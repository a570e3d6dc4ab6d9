Partial Public Class frmCompraXML_Conciliar

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Sends only the invoice code to the server's clear routine. The links on screen are not
        ' reset here; on success the form simply closes.
        If Not confirma("Limpar", "Deseja limpar conciliação do XML da Nota nº " & stRepositorioXML.numeronf & " ?") Then Exit Sub
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmNFE_LimparConciliacao(wn_wregcliente, stRepositorioXML.codigo)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = ws.frmNFE_LimparConciliacao(wn_wregcliente, stRepositorioXML.codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' The first row's vf and mensagem carry the server's answer; on False the message is shown
        ' and the form stays open.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        Me.Dispose()
    End Sub

End Class
