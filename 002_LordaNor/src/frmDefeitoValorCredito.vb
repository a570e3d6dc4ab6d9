''' <summary>
''' Edits the credit value of the defect row selected in frmDefeitos' grid. On load it shows that
''' row's customer name and credit value. On confirm it validates the amount, builds a one-field
''' update of table "defeito" keyed by stDefeito.codigo, and sends it to either a local or a remote
''' service. The grid row is changed and the form disposed only after the server reports success.
''' </summary>
Public Class frmDefeitoValorCredito

    Private Sub frmDefeitoValorCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim drC As DataRow = frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))

        Me.lblCliente.Text = drC.Item("nomecliente")
        Me.CalcEdit1.Value = drC.Item("valorcredito")

        drC = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Zero and negative amounts are rejected before anything is sent.
        If Me.CalcEdit1.Value <= 0 Then
            Call mensagem("Atenção!", "Valor inválido.")
            Exit Sub
        End If

        If Not confirma("Valor", "Confirma alteração do Valor do Crédito ?") Then Exit Sub

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        Call tabelas_IUD_criar(tbTabelas, tbCampos)
        Call tabelas_IUD_inserirtabela(tbTabelas, "update", "defeito", "codigo", stDefeito.codigo)
        Call tabelas_IUD_inserircampo(tbCampos, "defeito", "valorcredito", "Decimal", 0, Today, "", CType(Me.CalcEdit1.Value, Single), False)

        Dim wc_vf As Boolean = True
        Dim tbResp As New DataTable

        ' "D" uses WebServiceLocal; any other access type uses the SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbResp = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wc_vf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim xx As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xx = CType(criar_obj_web(0), LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbResp = xx.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                wc_vf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        ' Any exception from either call lands here as a connection failure, and nothing is
        ' changed locally.
        If Not wc_vf Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server's result is read from the first response row; on failure its message is shown
        ' and the grid row keeps its old value.
        If tbResp.Rows(0).Item("vf") = False Then
            Call erro_comum(tbResp.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim dr As DataRow = frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))
        dr.Item("valorcredito") = Me.CalcEdit1.Value
        ' Marks the edited row as unchanged, since the server already holds the new value.
        dr.AcceptChanges()
        dr = Nothing

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
