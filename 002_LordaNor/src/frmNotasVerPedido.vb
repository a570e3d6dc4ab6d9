''' <summary>
''' Lists the purchase orders tied to the note selected in frmNotas, fetched through WebServiceLocal
''' when wc_tipoacesso is "D" and otherwise through a SOAP client. On load it restores the saved
''' grid layout, reads the note code from frmNotas' selected row, and disposes itself if loading
''' fails or returns no rows. The history and print links copy fields of the selected order into
''' shared structures, which the dialogs they open then read. The layout buttons save or delete the
''' grid layout stored under the form's name.
''' </summary>
Public Class frmNotasVerPedido

    Private tbPedcompra As New DataTable
    Private wn_codigo As Integer
    Private Sub frmNotasVerPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(Me.GridView1, Me.Name)
        ' frmNotas' grid must have a current row when this form opens, because the note code comes
        ' from it.
        wn_codigo = frmNotas.tbCPNota.Rows(wn_linhadev(frmNotas.GridView1))("codigo")
        If carrega_dataset() = False Then Me.Dispose()

    End Sub
    Public Function carrega_dataset() As Boolean

        tbPedcompra.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbPedcompra = WebServiceLocal.dsPagar_consulta_pedcompra(wn_wregcliente, CStr(wn_codigo))
            Else
                Dim wsDownload As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns.
                wsDownload = criar_obj_web(0)
                tbPedcompra = wsDownload.dsPagar_consulta_pedcompra(wn_wregcliente, CStr(wn_codigo))
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so the form closes rather than showing an empty
            ' grid.
            If tb_Vazia(tbPedcompra) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.ConsultapedidoBindingSource.DataSource = tbPedcompra
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navHistorico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistorico.LinkClicked
        If linha_valida(Me.GridView1) = False Then Exit Sub

        ' These shared fields must be filled before the dialog opens, because the dialog reads
        ' them.
        stPedido.codigo = tbPedcompra.Rows(wn_linhadev(Me.GridView1))("codigo")
        stPedido.codigopedido = tbPedcompra.Rows(wn_linhadev(Me.GridView1))("codigopedido")
        stFornecedor.fantasia = tbPedcompra.Rows(wn_linhadev(Me.GridView1))("fantasia")

        stRecebimento.botoes_correcao = True
        frmHistoricoRecebimento.ShowDialog()
    End Sub

    Private Sub navImprimirPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirPedido.LinkClicked
        If linha_valida(Me.GridView1) = False Then Exit Sub

        stPedido.codigo = tbPedcompra.Rows(wn_linhadev(Me.GridView1))("codigo")
        frmImprimirPedido.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
