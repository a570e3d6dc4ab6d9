' Lists employees whose birthday falls in a chosen month, optionally limited to one status. On
' load it fills the store and status lookup tables, and the form disposes itself if either comes
' back empty. The filter button fetches the matching employees and binds them to the grid. Both
' fetches use either WebServiceLocal or a SOAP client, depending on wc_tipoacesso. Printing uses
' the month captured by the last filter click for its title.
Imports LordaNor.Rotinas


Public Class frmFuncAniversario

    Dim tbLojas As New DataTable
    Dim tbAniversariantes As New DataTable
    Dim tbStatus As New DataTable
    ''' <summary>
    ''' Set only when filtering, so changing the month combo afterwards leaves the print title
    ''' unchanged.
    ''' </summary>
    Dim mesFiltrado As String = ""


    Private Sub frmFuncAniversario_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.cmbMes.EditValue = strzeron(Today.Month, 2)
        If Me.carrega_dataset = False Then
            ' A failed load closes the form rather than leaving it open with empty lookups.
            Me.Dispose()
        Else
            Me.radioStatus.EditValue = 1
            Me.LookUpEdit1.Enabled = True
            ' Row 0 is guaranteed here, because carrega_dataset returns True only when tbStatus
            ' has rows.
            Me.LookUpEdit1.EditValue = Me.tbStatus.Rows(0).Item("codigo")
        End If
    End Sub

    Function carrega_dataset() As Boolean

        tbLojas.Rows.Clear()
        tbStatus.Rows.Clear()

        Try

            exibir_aguardando()
            ' "D" selects the local service; any other value goes through a SOAP client built by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_status", "descricao")
            Else
                Dim oWebNVRet As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                oWebNVRet = criar_obj_web(0)
                tbLojas = oWebNVRet.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbStatus = oWebNVRet.carrega_cadastro_padrao(wn_wregcliente, "func_status", "descricao")
            End If
            fechar_aguardando()

            ' If either table is empty, the load fails; Or evaluates both checks.
            If tb_Vazia(tbLojas) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.LojaBindingSource.DataSource = tbLojas
            Me.FuncstatusBindingSource.DataSource = Me.tbStatus

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, because an exception skips the close in
            ' the Try block.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Clearing the table still bound to the grid empties the grid at once, even if the fetch
        ' below fails.
        Me.tbAniversariantes.Rows.Clear()
        Me.mesFiltrado = Me.cmbMes.Text
        Dim mes As Integer = Me.cmbMes.EditValue
        ' Status stays 0 unless radioStatus is 1, so the lookup's value is ignored otherwise.
        Dim status As Integer = 0
        If Me.radioStatus.EditValue = 1 Then
            status = Me.LookUpEdit1.EditValue
        End If
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Me.tbAniversariantes = WebServiceLocal.frmFuncionariosAniversariantes(wn_wregcliente, mes, status)
            Else
                Dim oWebNVRet As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                oWebNVRet = criar_obj_web(0)
                Me.tbAniversariantes = oWebNVRet.frmFuncionariosAniversariantes(wn_wregcliente, mes, status)
            End If
            fechar_aguardando()
            ' On an empty result, the binding is not replaced and the grid keeps showing the
            ' cleared table.
            If tb_Vazia(Me.tbAniversariantes) Then
                erro_comum("Não foi possível processar consulta.")
                Return
            End If
            Me.FunccadastroBindingSource.DataSource = Me.tbAniversariantes
            Me.GridView1.CollapseAllGroups()
            Me.GridView1.RefreshEditor(True)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The title uses the month of the last Filtrar, which is the month shown in the grid.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Aniversariantes do Mês " & Me.mesFiltrado, False)
    End Sub

    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged

        ' Enabling the lookup only for option 1 matches the filter click, which reads it only
        ' then.
        If Me.radioStatus.EditValue = 1 Then
            Me.LookUpEdit1.Enabled = True
        Else
            Me.LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
