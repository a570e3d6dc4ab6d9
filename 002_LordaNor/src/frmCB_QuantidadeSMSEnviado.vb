' Loads the table of sent-SMS quantities for the current client when the form opens, binds it to
' the grid's binding source, and disposes the form if loading fails.
Imports DevExpress.BarCodeDocumentProcessing.Native
Imports DevExpress.Schema.Native.Statistics
Imports DevExpress.Utils

Public Class frmCB_QuantidadeSMSEnviado
    Dim tbSMS As New DataTable

    Private Sub frmCB_QuantidadeSMSEnviado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any False result from carregar_dataset, including a caught exception, disposes the form
        ' during Load.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    Function carregar_dataset() As Boolean
        tbSMS.Rows.Clear()

        Try
            exibir_aguardando()


            ' Access type "D" reads through WebServiceLocal, and any other value goes through the
            ' web service proxy.
            If wc_tipoacesso = "D" Then
                tbSMS = WebServiceLocal.CB_QtdSMSEnviado(wn_wregcliente)
            Else
                Dim proxyNV As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                proxyNV = criar_obj_web(0)
                tbSMS = proxyNV.CB_QtdSMSEnviado(wn_wregcliente)
            End If

            fechar_aguardando()
            If tb_Vazia(tbSMS) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CbqtdenviadoBindingSource.DataSource = tbSMS
            Return True
        Catch ex As Exception
            ' The waiting indicator is also closed here, because an exception skips the close that
            ' follows the service call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
