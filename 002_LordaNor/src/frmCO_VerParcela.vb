''' <summary>
''' Shows the acquirer's and the store's instalments of the pair chosen in frmCO_Conciliar and,
''' when the pair is not yet reconciled, reconciles it with the acquirer's instalments.
''' </summary>
Public Class frmCO_VerParcela
    Dim tbParcelasAdm As New DataTable
    Dim tbParcelasLordaNor As New DataTable

    Private Sub frmCO_VerParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' The instalments come from the tables frmCO_Conciliar has already loaded.
        With My.Forms.frmCO_Conciliar.ds
            tbParcelasAdm = .Tables("co_parcelas").Clone
            For i = 0 To .Tables("co_parcelas").Rows.Count - 1
                If .Tables("co_parcelas").Rows(i)("cod_transacao") = stConcilia.codigotransacao Then tbParcelasAdm.ImportRow(.Tables("co_parcelas").Rows(i))
            Next
            tbParcelasLordaNor = .Tables("venda_parcelas").Clone
            For i = 0 To .Tables("venda_parcelas").Rows.Count - 1
                If .Tables("venda_parcelas").Rows(i)("cod_financeiro") = stConcilia.codigofinanceiro Then tbParcelasLordaNor.ImportRow(.Tables("venda_parcelas").Rows(i))
            Next
        End With
        GridControl1.DataSource = tbParcelasAdm
        GridControl2.DataSource = tbParcelasLordaNor

        lblStatus.Text = "Status: " & stConcilia.descrstatus
        ' The payment forms are filled by the caller only when it worked out the correct one.
        If stConcilia.zenmetec_codcorreto <> 0 Then
            lblForma.Text = "Forma lançada: " & stConcilia.zenmetec_descrlancado & "  -  Forma correta: " & stConcilia.zenmetec_descrcorreto
        Else
            lblForma.Text = ""
        End If

        ' Only a pair with both sides and not yet reconciled (status 2) can be reconciled here.
        cmdConfirma.Enabled = stConcilia.codigotransacao > 0 And stConcilia.codigofinanceiro > 0 And stConcilia.codstatus <> 2
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not confirma("Conciliar", "Confirma conciliação do lançamento ?") Then Exit Sub

        ' A corrected payment form is written to the entry, with the account tied to it at the store.
        Dim wn_codpagto As Integer = stConcilia.zenmetec_codcorreto
        Dim wn_codconta As Integer = 0
        If wn_codpagto <> 0 Then wn_codconta = retorna_conta_corrente(stConcilia.codigoloja, wn_codpagto)

        Dim vf As Boolean
        With My.Forms.frmCO_Conciliar
            .criar_dataset_auxiliar()
            vf = criar_ds_conciliacao(stConcilia.codigoarquivo, stConcilia.codigotransacao, stConcilia.codigofinanceiro, wn_codpagto, wn_codconta, .ds.Tables("co_transacao"), .ds.Tables("co_parcelas"), .ds.Tables("venda_financeiro"), .ds.Tables("venda_parcelas"))
        End With

        If Not vf Then
            mensagem("Atenção!", "Não foi possível gerar tabela de conciliação.")
            Exit Sub
        End If

        Dim vfConexao As Boolean = True
        Dim aux As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                aux = WebServiceLocal.frmConciliacao_conciliar(wn_wregcliente, My.Forms.frmCO_Conciliar.dsConciliar)
            Catch ex As Exception
                vfConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                objNV = criar_obj_web(0)
                aux = objNV.frmConciliacao_conciliar(wn_wregcliente, My.Forms.frmCO_Conciliar.dsConciliar)
            Catch ex As Exception
                vfConexao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vfConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Exit Sub
        End If

        If aux.Rows(0)("vf") = False Then
            erro_comum(aux.Rows(0)("mensagem"))
            Exit Sub
        End If

        stConcilia.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
