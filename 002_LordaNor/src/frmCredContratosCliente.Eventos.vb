Partial Public Class frmCredContratosCliente

    Private Sub frmCredContratosCliente_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView2, Me.Name & "1")
        carregar_layout_grid(GridView3, Me.Name & "2")
        Me.Text = "Contratos - " & stCliente.nome
        dtBaseCalculo.DateTime = wd_datadehoje
        If Not carregar_contratos() Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the customer's contracts with their open and paid instalments; days late are counted
    ''' up to the base date on screen.
    ''' </summary>
    Function carregar_contratos() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsTabelas = ws.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        If dsTabelas.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        Dim wd_base As Date = data_sem_hora(dtBaseCalculo.DateTime)
        For Each rw As DataRow In dsTabelas.Tables("cred_parcelaaberto").Rows
            Dim wn_dias As Integer = DateDiff(DateInterval.Day, CDate(rw("dtvencimento")).Date, wd_base)
            rw("diasatraso") = IIf(wn_dias > 0, wn_dias, 0)
        Next
        dsTabelas.Tables("cred_parcelaaberto").AcceptChanges()

        CredstatusparcelaBindingSource.DataSource = dsTabelas.Tables("cred_statusparcela")
        CredparcelaBindingSource.DataSource = dsTabelas.Tables("cred_parcelaaberto")
        CredparcelaBindingSource1.DataSource = dsTabelas.Tables("cred_parcelaliquidado")
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carregar_contratos()
    End Sub

    Private Sub cmdVerCompras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerCompras.ItemClick
        ' The purchase search opens on the emission day of the focused instalment's contract.
        If Not linha_valida(GridView2) Then Exit Sub
        Dim wd_emissao As Date = CDate(dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))("dtemissao")).Date
        stCliente.iniciobuscacompa = wd_emissao
        stCliente.finalbuscacompa = wd_emissao
        stCliente.consultacompracontrato = True
        frmBuscaComprasCliente.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView2, Me.Name & "1", True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name & "1", True)
    End Sub

    Private Sub cmdSalvaLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout2.ItemClick
        salvar_layout_grid(GridView3, Me.Name & "2", True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name & "2", True)
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        botao_imprimir(GridControl2, GridView2, "Parcelas do Contrato", True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

End Class
