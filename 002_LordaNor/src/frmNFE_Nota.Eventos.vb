Partial Public Class frmNFE_Nota

    Private Sub cmdSalvaL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmExcluirL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmExcluirL.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        If confirma("Sair", "Pode sair sem salvar ?") Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' pessoa 1 shows the CPF/RG panel, any other value the CNPJ/IE panel.
    ''' </summary>
    Function acerta_frame_pessoa() As Boolean
        fraFisica.Visible = (optPessoa.EditValue = 1)
        fraJuridica.Visible = (optPessoa.EditValue <> 1)
        Return True
    End Function

    Private Sub optPessoa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPessoa.SelectedIndexChanged
        acerta_frame_pessoa()
    End Sub

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        ' Only the look of the field changes; saving checks the document again.
        Dim wl_invalido As Boolean = Trim(txtCPF.Text) <> "" AndAlso Trim(txtCPF.Text) <> ".   .   -" AndAlso Not Valida_CPF(txtCPF.Text)
        fraCPF.Text = IIf(wl_invalido, "CPF inválido", "CPF")
        txtCPF.Properties.Appearance.BackColor = IIf(wl_invalido, Color.Red, Color.Transparent)
        txtCPF.Properties.Appearance.ForeColor = IIf(wl_invalido, Color.White, Color.Black)
    End Sub

    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        Dim wl_invalido As Boolean = Trim(txtCNPJ.Text) <> "" AndAlso Trim(txtCNPJ.Text) <> ".   .   /    -" AndAlso Not Valida_CNPJ(txtCNPJ.Text)
        fraCNPJ.Text = IIf(wl_invalido, "CNPJ inválido", "CNPJ")
        txtCNPJ.Properties.Appearance.BackColor = IIf(wl_invalido, Color.Red, Color.Transparent)
        txtCNPJ.Properties.Appearance.ForeColor = IIf(wl_invalido, Color.White, Color.Black)
    End Sub

    Private Sub GridControl1_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl1.ProcessGridKey
        ' Delete removes the selected rows; RowDeleting asks first. The rows go at once (the save writes
        ' every row of the table again), so no deleted row stays for the checks and the save to read.
        If e.KeyData = Keys.Delete Then
            GridView1.DeleteSelectedRows()
            DsNFE.nfe_itens.AcceptChanges()
            e.Handled = True
        End If
    End Sub

    Private Sub GridControl2_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl2.ProcessGridKey
        If e.KeyData = Keys.Delete Then
            GridView2.DeleteSelectedRows()
            dsNota.Tables("nfe_ref").AcceptChanges()
            e.Handled = True
        End If
    End Sub

    Private Sub cmdBuscarTransportadora_Click(sender As Object, e As EventArgs) Handles cmdBuscarTransportadora.Click
        stNFE.selecionar = True
        stNFEDestino.confirma = False
        frmNFE_transportelista.ShowDialog()
        If Not stNFEDestino.confirma Then Exit Sub
        stNFE.codtransportadora = stNFEDestino.codigo
        lblTransportadora.Text = stNFEDestino.razao
        dsNota.Tables("nfe_cabec").Rows(0)("cod_transportadora") = stNFEDestino.codigo
    End Sub

    Private Sub cmdExcluirTransportadora_Click(sender As Object, e As EventArgs) Handles cmdExcluirTransportadora.Click
        stNFE.codtransportadora = 0
        lblTransportadora.Text = ""
        dsNota.Tables("nfe_cabec").Rows(0)("cod_transportadora") = DBNull.Value
    End Sub

    Private Sub cmdLimparItens_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimparItens.ItemClick
        If DsNFE.nfe_itens.Rows.Count = 0 Then Exit Sub
        If Not confirma("Limpar", "Pode excluir todos os itens da nota ?") Then Exit Sub
        DsNFE.nfe_itens.Rows.Clear()
    End Sub

    Private Sub cmdPICMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPICMS.ItemClick
        ' The same ICMS rate goes to every item of the note.
        If DsNFE.nfe_itens.Rows.Count = 0 Then Exit Sub
        Dim wc_valor As String = Trim(InputBox("% ICMS para todos os itens", "Padronizar % ICMS", ""))
        If wc_valor = "" Then Exit Sub
        If Not IsNumeric(wc_valor) Then
            mensagem("Atenção!", "Informe um percentual válido.")
            Exit Sub
        End If
        For Each rw As DataRow In DsNFE.nfe_itens.Rows
            rw("P_icms_aliquota") = CDec(wc_valor)
        Next
    End Sub

    Private Sub cmdPNCM_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPNCM.ItemClick
        ' The same NCM goes to every item of the note.
        If DsNFE.nfe_itens.Rows.Count = 0 Then Exit Sub
        Dim wc_ncm As String = Trim(InputBox("NCM para todos os itens", "Padronizar NCM", ""))
        If wc_ncm = "" Then Exit Sub
        If Len(wc_ncm) <> 8 Or Not IsNumeric(wc_ncm) Then
            mensagem("Atenção!", "NCM deve ter 8 dígitos.")
            Exit Sub
        End If
        For Each rw As DataRow In DsNFE.nfe_itens.Rows
            rw("ncm") = wc_ncm
        Next
    End Sub

End Class
