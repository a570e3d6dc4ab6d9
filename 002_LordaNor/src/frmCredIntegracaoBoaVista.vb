' Loads a status table and a store table with Boa Vista integration columns, and binds them to the
' form's grid through two binding sources. The data comes either from local helper calls or from
' the retaguarda web service, chosen by wc_tipoacesso. Both paths request the same tables and
' columns. A failed load disposes the form before it is used, and the navigation links open a
' maintenance dialog or dispose the form.
Imports DevExpress.XtraNavBar

Public Class frmCredIntegracaoBoaVista
    Public tbLoja As New DataTable
    Dim tbStatus As New DataTable

    Private Sub frmCredIntegracaoBoaVista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not carrega_datasets() Then

            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when both tables are loaded and bound; any exception is reported and
    ''' yields False.
    ''' </summary>
    Public Function carrega_datasets() As System.Boolean

        tbStatus.Rows.Clear()
        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()

            ' Only "D" reads locally; any other value goes through the web client.
            If wc_tipoacesso = "D" Then
                tbStatus = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")

                tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,boavistaintegrado,boavistausuario,boavistasenha", "fantasia", "")
            Else

                Dim Ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ' The instance built by New is replaced by the one from criar_obj_web(0).
                Ws = criar_obj_web(0)

                tbStatus = Ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")


                tbLoja = Ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,boavistaintegrado,boavistausuario,boavistasenha", "fantasia", "")

            End If

            fechar_aguardando()

            ' Loading fails when either table is empty, so both tables are needed to show
            ' the grid.
            If tb_Vazia(tbStatus) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            End If

            StatusgeralBindingSource.DataSource = tbStatus

            LojaBindingSource.DataSource = tbLoja

            Return True

        Catch ex As Exception

            ' The wait indicator is closed here too, so it does not stay open after a failed call.
            fechar_aguardando()

            erro_comum(ex.Message)

            Return False
        End Try

    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        ' Opens the dialog only when linha_valida accepts GridView1.
        If Not linha_valida(GridView1) Then Exit Sub

        frmCredIntegracaoBoaVistaManutencao.ShowDialog()


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
