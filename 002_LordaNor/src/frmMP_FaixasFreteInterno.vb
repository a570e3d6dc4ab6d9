''' <summary>
''' Loads internal freight bands (start, end and freight value) into a grid bound through
''' MpregrafreteBindingSource, and saves them back. Loading and saving both go to WebServiceLocal
''' when wc_tipoacesso is "D", and otherwise to a SOAP client from criar_obj_web. Each call passes
''' wn_wregcliente, and tbFrete is the table that the grid edits in place. If loading fails, the
''' form disposes itself. Saving sends the whole table and closes the form only when the first
''' returned row has vf true.
''' </summary>
Public Class frmMP_FaixasFreteInterno
    Dim tbFrete As New DataTable("frete")

    Private Sub frmMP_FaixasFreteInterno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing here closes the form during Load, so the user never sees an unusable grid.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub

    Function carrega_dataset() As Boolean

        tbFrete.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbFrete = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_fretepedidointerno", "faixainicio")
            Else
                Dim WSLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSLordaNor = criar_obj_web(0)
                tbFrete = WSLordaNor.carrega_cadastro_padrao(wn_wregcliente, "mp_fretepedidointerno", "faixainicio")
            End If

            fechar_aguardando()

            ' The form treats an empty result the same as a failed call and reports it as a load
            ' error.
            If tb_Vazia(tbFrete) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MpregrafreteBindingSource.DataSource = tbFrete
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Commits the open cell editor and then the binding source, so the last typed value is in
        ' tbFrete before the loop reads it.
        GridView1.PostEditor()
        MpregrafreteBindingSource.EndEdit()

        For n = 0 To tbFrete.Rows.Count - 1
            With tbFrete.Rows(n)
                ' Blank cells become 0 before the prompt, so they stay 0 even if the user declines
                ' to save.
                If IsDBNull(.Item("faixainicio")) Then .Item("faixainicio") = 0
                If IsDBNull(.Item("faixafinal")) Then .Item("faixafinal") = 0
                If IsDBNull(.Item("valorfrete")) Then .Item("valorfrete") = 0
            End With
        Next

        If Not confirma("Salvar", "Deseja salvar alterações ?") Then Exit Sub

        Dim lsucesso As Boolean = True
        Dim tbretorno As New DataTable

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmMP_LancarFretePedidosInternos(wn_wregcliente, tbFrete)
            Catch ex As Exception
                lsucesso = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV = criar_obj_web(5)
                tbretorno = wsNV.frmMP_LancarFretePedidosInternos(wn_wregcliente, tbFrete)
            Catch ex As Exception
                lsucesso = False
            End Try
        End If

        fechar_aguardando()

        If Not lsucesso Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The save service reports its outcome in the first row: when vf is false, its mensagem is
        ' shown and the form stays open.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    Private Sub GridControl1_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl1.ProcessGridKey

        If e.KeyData = Keys.Delete Then
            GridView1.DeleteSelectedRows()
            ' AcceptChanges drops the deleted rows from tbFrete at once, so a later save sends
            ' only the rows still in the grid.
            tbFrete.AcceptChanges()
            e.Handled = True
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar ?") Then Me.Dispose()
    End Sub

End Class
