''' <summary>
''' Edits the freight bands of the rule selected in frmMP_ComissoesFrete's grid. On load it reads
''' that rule's code from the grid and fetches its mp_regrafrete rows into tbFrete, then binds them
''' to the grid. The rows come from the local service when wc_tipoacesso is "D" and from the SOAP
''' client otherwise. Confirm writes zeros into empty numeric cells and sends the whole table back
''' by the same two routes. The form closes only on a successful reply, and both load and save read
''' the other form's current row, so that selection must not change meanwhile.
''' </summary>
Public Class frmMP_FaixasFrete
    ''' <summary>
    ''' Shared by load, save and the Delete key handler. Each load replaces it with the table the
    ''' service returns.
    ''' </summary>
    Private tbFrete As New DataTable("frete")

    Private Sub frmMP_FaixasFrete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed or empty load disposes the form before the rule name label is read.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        lblNomeRegra.Text = frmMP_ComissoesFrete.tbRegra.Rows(wn_linhadev(frmMP_ComissoesFrete.GridView1))("nomeregra")
    End Sub

    Public Function carrega_dataset() As Boolean
        tbFrete.Rows.Clear()
        Dim wn_codigo As Integer = frmMP_ComissoesFrete.tbRegra.Rows(wn_linhadev(frmMP_ComissoesFrete.GridView1))("codigo")

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbFrete = WebServiceLocal.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "mp_regrafrete", "faixainicio", "cod_regra", wn_codigo)
            Else
                Dim Webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Webservice = criar_obj_web(0)
                tbFrete = Webservice.carrega_cadastro_padrao_int(VariaveisPublicas.wn_wregcliente, "mp_regrafrete", "faixainicio", "cod_regra", wn_codigo)
            End If

            fechar_aguardando()
            ' An empty result counts as failure, so a rule with no bands yet cannot be opened
            ' here.
            If tb_Vazia(tbFrete) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MpregrafreteBindingSource.DataSource = tbFrete
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Commits any cell still being edited into tbFrete, so the last typed value is part of the
        ' null pass and the save.
        GridView1.PostEditor()
        Me.MpregrafreteBindingSource.EndEdit()
        For i As Integer = 0 To tbFrete.Rows.Count - 1
            With tbFrete.Rows(i)
                ' Nulls are zeroed before the prompt, so they stay zero in the grid even if the
                ' user declines to save.
                If IsDBNull(.Item("faixainicio")) Then .Item("faixainicio") = 0
                If IsDBNull(.Item("faixafinal")) Then .Item("faixafinal") = 0
                If IsDBNull(.Item("valorfrete")) Then .Item("valorfrete") = 0
                If IsDBNull(.Item("taxaitem")) Then .Item("taxaitem") = 0
            End With
        Next

        If Not confirma("Salvar", "Deseja salvar alterações ?") Then Exit Sub

        Dim wb_processo As Boolean
        wb_processo = True
        Dim tbProc As New DataTable
        Dim wn_codigo As Integer = frmMP_ComissoesFrete.tbRegra.Rows(wn_linhadev(frmMP_ComissoesFrete.GridView1))("codigo")
        exibir_aguardando()
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbProc = WebServiceLocal.frmMP_LancarRegraFrete(VariaveisPublicas.wn_wregcliente, wn_codigo, tbFrete)
            Catch ex As Exception
                wb_processo = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Webservice = criar_obj_web(5)
                tbProc = Webservice.frmMP_LancarRegraFrete(VariaveisPublicas.wn_wregcliente, wn_codigo, tbFrete)
            Catch ex As Exception
                wb_processo = False
            End Try
        End If
        fechar_aguardando()
        If Not wb_processo Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries a vf success flag and a mensagem text. False shows the
        ' message and keeps the form open for correction.
        If tbProc.Rows(0)("vf") = False Then
            erro_comum(tbProc.Rows(0)("mensagem"))
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub GridControl1_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl1.ProcessGridKey
        If e.KeyData = Keys.Delete Then
            GridView1.DeleteSelectedRows()
            ' Accepting right after the delete drops the deleted rows from tbFrete entirely. The
            ' table sent on save therefore holds only the rows that remain.
            tbFrete.AcceptChanges()
            e.Handled = True
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If Not confirma("Sair", "Pode sair sem salvar ?") Then
            Exit Sub
        End If
        Me.Dispose()
    End Sub
End Class
