''' <summary>
''' Loads the current order's transfers, stores, statuses and transfer items into a shared dataset
''' and binds each table to its grid source. The data comes from the local web service when the
''' access type is "D", otherwise from the remote SOAP client. If loading fails, the form closes
''' itself. A transfer can be substituted only when its status is 5.
''' </summary>
Public Class frmMP_TransferenciasPedido
    Public ds As New DataSet

    Private Sub frmMP_TransferenciasPedido_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' carrega_dataset has already shown the error before returning False, so the form only
        ' needs to close.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmMP_Auto_TransferenciasManipular(wn_wregcliente, stMarketPlace.codpedido)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                ds = svc.frmMP_Auto_TransferenciasManipular(wn_wregcliente, stMarketPlace.codpedido)
            End If

            ' The catch block also closes the waiting indicator, so it is cleared on every path.
            fechar_aguardando()

            ' A dataset with no tables counts as a failed load.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.TransferenciaBindingSource.DataSource = ds.Tables("transferencias")
            Me.LojaBindingSource.DataSource = ds.Tables("lojas")
            Me.TransferenciastatusBindingSource.DataSource = ds.Tables("status")
            Me.TransferenciaincluirBindingSource.DataSource = ds.Tables("itenstransferencia")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        With ds.Tables("transferencias").Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Apenas transferências recusadas podem ser substituidas.")
                Exit Sub
            End If
        End With

        ' The flag is reset first, so only a True set while the dialog is open closes this form.
        stMarketPlace.confirmapedido = False
        frmMP_SubstituirTransferencia.ShowDialog()
        If stMarketPlace.confirmapedido = True Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
