' Shows the messages stored for the cashback or coupon row selected in the matching administration
' form. Load chooses that source by stCashBack.codtipocashcupom, and carregar_dataset fetches the
' cb_mensagem rows whose cod_cabec equals the selected row's codigo.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Public Class frmCB_DetalheMensagens
    Dim tbMesagens As DataTable = New DataTable
    Private Sub frmCB_DetalheMensagens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stCashBack.codtipocashcupom = 1 Then
            Me.Text = "Mensagens para o Cashback"
            CbtipomensagemBindingSource.DataSource = frmCB_Administrar.dsTabelas.Tables("cb_tipomensagem")
        Else
            Me.Text = "Mensagens para o Cupom"
            CbtipomensagemBindingSource.DataSource = frmCDESC_Administrar.dsTabelas.Tables("cb_tipomensagem")
        End If
        ' If loading fails, the form disposes itself before it is shown.
        If Me.carregar_dataset = False Then
            Me.Dispose()
        End If
    End Sub
    Function carregar_dataset() As Boolean
        Me.tbMesagens.Rows.Clear()
        Dim Codigo As Integer = 0
        ' The other administration form must be open with a grid row focused, because the header
        ' code is read from its tbCash row.
        If stCashBack.codtipocashcupom = 1 Then
            Codigo = frmCB_Administrar.tbCash.Rows(wn_linhadev(frmCB_Administrar.GridView1))("codigo")
        Else
            Codigo = frmCDESC_Administrar.tbCash.Rows(wn_linhadev(frmCDESC_Administrar.GridView1))("codigo")
        End If
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the local service is used; otherwise a remote client is
            ' created.
            If wc_tipoacesso = "D" Then
                Me.tbMesagens = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "cb_mensagem", "codigo", "cod_cabec", Codigo)
            Else
                Dim wsCLiente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsCLiente = criar_obj_web(0)
                Me.tbMesagens = wsCLiente.carrega_cadastro_padrao_int(wn_wregcliente, "cb_mensagem", "codigo", "cod_cabec", Codigo)
            End If
            fechar_aguardando()
            ' An empty result is treated as a load failure, so the caller disposes the form.
            If tb_Vazia(Me.tbMesagens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.CbmensagemBindingSource.DataSource = Me.tbMesagens
            Return True
        Catch ex As Exception
            ' The exception skips the earlier close, so the waiting indicator is closed again
            ' here.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
