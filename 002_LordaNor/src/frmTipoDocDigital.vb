''' <summary>
''' Form that lists the digital document types for the category in stDigital.tipo and lets the user
''' include, alter or delete them. carrega_dataset fills tbTipoDoc from a web service and binds it
''' to the grid. Include and alter set wc_operacao and open frmTipoDocDigitalManutencao as a dialog.
''' Include reloads the list when wl_confirma comes back true. Rows whose tipofoto is true are
''' refused for alter and delete.
''' </summary>
Public Class frmTipoDocDigital

    Public tbTipoDoc As New DataTable

    Private Sub frmTipoDocDigital_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Category 3 shows the obrigatorio column and categories 1 and 2 hide it; any other value
        ' leaves the title and column unchanged.
        Select Case stDigital.tipo
            Case 1
                Text = "Tipo de Documento Digital Contas à Pagar"
                GridView1.Columns("obrigatorio").Visible = False
            Case 2
                Text = "Tipo de Documento Digital Funcionários"
                GridView1.Columns("obrigatorio").Visible = False
            Case 3
                Text = "Tipo de Documento Digital Crediário"
                GridView1.Columns("obrigatorio").Visible = True

        End Select

        ' A failed load closes the form before it is shown.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

    End Sub

    Public Function carrega_dataset() As Boolean
        tbTipoDoc.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" queries WebServiceLocal; any other type builds a SOAP client with
            ' criar_obj_web(0). Both are called with the same arguments.
            If wc_tipoacesso = "D" Then
                tbTipoDoc = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "digital_tipodoc", "descricao", "tipo", stDigital.tipo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTipoDoc = ws.carrega_cadastro_padrao_int(wn_wregcliente, "digital_tipodoc", "descricao", "tipo", stDigital.tipo)
            End If
            fechar_aguardando()
            If tb_Vazia(tbTipoDoc) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                DigitaltipodocBindingSource.DataSource = tbTipoDoc
            End If
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, so an exception does not leave it
            ' open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmTipoDocDigitalManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbTipoDoc.Rows(wn_linhadev(GridView1))
        ' The field value is tested directly as a Boolean.
        If dr("tipofoto") Then
            mensagem("Atenção!", "Este tipo não pode ser alterado")
        Else
            dr = Nothing
            wc_operacao = "A"
            frmTipoDocDigitalManutencao.ShowDialog()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbTipoDoc.Rows(wn_linhadev(GridView1))
        If dr("tipofoto") Then
            mensagem("Atenção!", "Este tipo não pode ser excluído")
        Else
            dr = Nothing
            ' The row index is computed again from the grid here, rather than reusing the row read
            ' above.
            excluir_registro(tbTipoDoc, wn_linhadev(GridView1), "digital_tipodoc", "codigo", "descricao", GridView1, False)
        End If
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
