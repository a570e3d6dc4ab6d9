' Lists Vale Troca records in a grid and launches the dialogs that act on the selected one.
' Records are loaded in two ways: by status, period, model and CPF, or by number. Either way the
' code calls a local routine when wc_tipoacesso is "D" and otherwise a web service client, then
' binds the resulting tbVale to ValetrocaBindingSource. Row-based actions first check GridView2
' with linha_valida. Some also set the shared wc_operacaovaletroca code before opening
' frmValeTrocaCadastrar, so tbVale must already be loaded.
Partial Public Class frmValeTroca
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' The CPF is validated only when RadioGroup3 is 1. When it is 2, an empty CPF is sent
        ' instead.
        If RadioGroup3.EditValue = 1 Then
            If Valida_CPF(txtCPF.Text) = False Then
                mensagem("Atenção!", "CPF informado para consulta inválido.")
                Exit Sub
            End If
        End If

        Dim wn_status As Integer = RadioGroup2.EditValue
        Dim wd_inicio As Date = dtInicio.DateTime
        Dim wd_final As Date = dtFinal.DateTime

        ' When RadioGroup1 is 2, model 0 is sent, so the model filter is not applied. IIf
        ' evaluates both branches, so LookUpEdit2.EditValue is still read in that case.
        Dim wn_modelo As Integer = IIf(RadioGroup1.EditValue = 2, 0, LookUpEdit2.EditValue)
        Dim wc_cpf As String = IIf(RadioGroup3.EditValue = 2, "", txtCPF.Text)

        ' The old rows are cleared first, and tbVale is then replaced by the table the call
        ' returns.
        tbVale.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVale = frmValeTroca_filtrar(wn_wregcliente, wn_status, wd_inicio, wd_final, wn_modelo, wc_cpf)
            Else
                ' The client built here is immediately replaced by the one from criar_obj_web(0).
                Dim wClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wClient = criar_obj_web(0)
                tbVale = wClient.frmValeTroca_filtrar(wn_wregcliente, wn_status, wd_inicio, wd_final, wn_modelo, wc_cpf)
            End If
            fechar_aguardando()
            ' If tb_Vazia reports an empty result, the routine stops without rebinding, so the
            ' grid keeps its previous DataSource.
            If tb_Vazia(tbVale) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ValetrocaBindingSource.DataSource = tbVale
        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        ' so_numeros_dev decides whether the keystroke is suppressed. Enter (character 13) runs
        ' the search by number.
        e.Handled = so_numeros_dev(e, txtNumero)
        If e.KeyChar = Convert.ToChar(13) Then
            txtNumero.Text = Trim(txtNumero.Text)
            If txtNumero.Text = "" Then
                Exit Sub
            End If
            ' The trimmed text is converted to Integer implicitly. An empty box exits silently
            ' here, while the button shows a message instead.
            Dim wn_numero As Integer = txtNumero.Text
            filtrar_vale_troca(wn_numero)
        End If
    End Sub

    Private Sub cmdNumero_Click(sender As Object, e As EventArgs) Handles cmdNumero.Click
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Troca.")
            txtNumero.Focus()
            Exit Sub
        End If
        Dim wn_numero As Integer = txtNumero.Text
        filtrar_vale_troca(wn_numero)
    End Sub

    ''' <summary>
    ''' Loads the rows whose numero equals wn_numero from the "valetroca" table, ordered or keyed by
    ''' "codigo". It returns True when the load succeeds and, for any number other than -1, at least
    ''' one row is found.
    ''' </summary>
    Function filtrar_vale_troca(wn_numero As Integer) As Boolean
        tbVale.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVale = carrega_cadastro_padrao_int(wn_wregcliente, "valetroca", "codigo", "numero", wn_numero)
            Else
                Dim wClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wClient = criar_obj_web(0)
                tbVale = wClient.carrega_cadastro_padrao_int(wn_wregcliente, "valetroca", "codigo", "numero", wn_numero)
            End If
            fechar_aguardando()
            If tb_Vazia(tbVale) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                filtrar_vale_troca = False
                Exit Function
            End If
            ValetrocaBindingSource.DataSource = tbVale
            ' A value of -1 skips the not-found check. For example, 15 with zero rows shows
            ' "Número não encontrado." and returns False, while -1 with zero rows returns True.
            If wn_numero <> -1 Then
                If tbVale.Rows.Count = 0 Then
                    mensagem("Atenção!", "Número não encontrado.")
                    filtrar_vale_troca = False
                    Exit Function
                End If
            End If
            filtrar_vale_troca = True
            Exit Function
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            filtrar_vale_troca = False
        End Try
    End Function

    Private Sub cmdCadastrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCadastrar.ItemClick
        ' frmValeTrocaCadastrar reads wc_operacaovaletroca to choose its mode. This form sets "N",
        ' "D", "V" or "C".
        wc_operacaovaletroca = "N"
        frmValeTrocaCadastrar.ShowDialog()
    End Sub

    Private Sub cmdAValidade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAValidade.ItemClick
        ' Without a valid selected row, no dialog is opened.
        If Not linha_valida(GridView2) Then Exit Sub
        wc_operacaovaletroca = "D"
        frmValeTrocaCadastrar.ShowDialog()
    End Sub

    Private Sub cmdAValor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAValor.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        wc_operacaovaletroca = "V"
        frmValeTrocaCadastrar.ShowDialog()
    End Sub

    Private Sub cmdAStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAStatus.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        ' The status dialog opens without setting wc_operacaovaletroca.
        frmValeTrocaAlteraStatus.ShowDialog()
    End Sub

    Private Sub cmdACliente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdACliente.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        wc_operacaovaletroca = "C"
        frmValeTrocaCadastrar.ShowDialog()
    End Sub

    Private Sub cmdConfigurar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConfigurar.ItemClick
        frmValeTrocaValidade.ShowDialog()
    End Sub

    Private Sub cmdReimpressao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReimpressao.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        frmValeTrocaReimpressao.ShowDialog()
    End Sub

    Private Sub cmdVerPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerPedido.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        ' wn_linhadev maps the grid's selected row to an index in tbVale. A pedido of 0 means
        ' there is no order to show.
        With tbVale.Rows(wn_linhadev(GridView2))
            If .Item("pedido") = 0 Then
                mensagem("Atenção!", "Este Vale Troca não tem Pedido associado.")
                Exit Sub
            End If
        End With
        ' wl_confirma is reset before the dialog opens. If the dialog sets it to True, this form
        ' disposes itself afterwards.
        wl_confirma = False
        frmValeTrocaVerVenda.ShowDialog()
        If wl_confirma Then Me.Dispose()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints the current grid contents under the given title.
        ImpressaoDev.botao_imprimir(GridControl2, GridView2, "Relação de Vale Troca", True)
    End Sub

    Private Sub cmdSalvarLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout1.ItemClick
        ' The layout is saved under the form name, which is the same key that cmdExcluirLayout1
        ' deletes.
        salvar_layout_grid(GridView2, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub
End Class
