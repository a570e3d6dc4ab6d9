''' <summary>
''' Lets the user pick an origin store from a lookup of active stores and hands the choice back
''' through the shared stOrigemDestino structure. On load, the store table comes from either the
''' local service or a SOAP client, depending on wc_tipoacesso, and any failure closes the form.
''' Confirming writes the origin code and text, clears the destination fields and sets confirma,
''' while SimpleButton6 closes the form without touching stOrigemDestino.
''' </summary>
Public Class frmDefeitoOrigem

    Dim tbLoja As New DataTable

    Private Sub frmDefeitoOrigem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A False result disposes the form during Load, so it closes before offering any choice.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If

    End Sub

    Function carrega_dataset() As Boolean

        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the local service object is used, and any other value uses
            ' the client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim web_serv_nv As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web_serv_nv = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbLoja = web_serv_nv.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty table counts as a load failure, which guarantees that tbLoja.Rows(0) below
            ' has a row.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja

            ' An origem of 0 means no earlier selection, so the first store's codigo is
            ' preselected; otherwise the earlier choice is restored.
            If stOrigemDestino.origem = 0 Then
                LookUpEdit1.EditValue = tbLoja.Rows(0).Item("codigo")
            Else
                LookUpEdit1.EditValue = stOrigemDestino.origem
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        stOrigemDestino.confirma = True
        stOrigemDestino.origem = CInt(LookUpEdit1.EditValue)
        ' The destination is reset to 0 and empty text because this form only chooses an origin.
        stOrigemDestino.destino = 0
        stOrigemDestino.origem_descr = LookUpEdit1.Text
        stOrigemDestino.destino_descr = ""
        Me.Dispose()

    End Sub
End Class
