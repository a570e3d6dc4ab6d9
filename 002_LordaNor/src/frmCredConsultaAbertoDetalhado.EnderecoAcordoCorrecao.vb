' Prints address labels, opens a debt agreement, recalculates corrected values and saves or
' deletes the grid layout, all from the rows of tbParcelas and the first row of cred_parametros.
' Label printing and value correction walk every row of tbParcelas. The agreement uses only the
' focused grid row, which it passes to the agreement dialog through the shared stCliente and
' stCrediario structures.
Imports DevExpress.XtraReports.UI

Partial Public Class frmCredConsultaAbertoDetalhado
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navImpEndereco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpEndereco.LinkClicked
        Dim I As Integer
        Dim linendereco As String
        Dim linha1 As String

        ' Each marked row of tbParcelas becomes one label row in endereco01, so there is one label
        ' per marked row.
        Dim objImp As New dsCrediarioImp

        For I = 0 To tbParcelas.Rows.Count - 1
            If tbParcelas.Rows(I).Item("marcar") = True Then
                objImp.endereco01.Rows.Add()
                With objImp.endereco01.Rows(objImp.endereco01.Rows.Count - 1)
                    .Item("linha01") = tbParcelas.Rows(I).Item("nome")
                    ' For example, "Rua", "A" and "10" with complemento "Apto 2" give "Rua A, 10
                    ' Apto 2"; a blank complemento adds nothing, so there is no trailing space.
                    linha1 = tbParcelas.Rows(I).Item("tipologradouro") & " " & tbParcelas.Rows(I).Item("logradouro") & ", " & tbParcelas.Rows(I).Item("numero")
                    If Trim(tbParcelas.Rows(I).Item("complemento")) <> "" Then linha1 = linha1 & " " & Trim(tbParcelas.Rows(I).Item("complemento"))
                    .Item("linha02") = Trim(linha1)
                    linendereco = tbParcelas.Rows(I).Item("bairro") & " - " & tbParcelas.Rows(I).Item("cidade") & " - " & tbParcelas.Rows(I).Item("estado")
                    .Item("linha03") = Trim(linendereco)
                    .Item("linha04") = "CEP: " & tbParcelas.Rows(I).Item("cep")
                End With
            End If
        Next

        ' With no marked rows the dataset stays empty, so the report is not opened.
        If objImp.endereco01.Rows.Count = 0 Then
            mensagem("Atenção!", "Você deve marcar pelo menos um cliente para impressão.")
            Exit Sub
        End If

        Dim tela As New rptEndereco01
        tela.ShowPrintMarginsWarning = False
        tela.DataSource = objImp
        tela.ShowPreview()
    End Sub

    Private Sub navFazerAcordo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFazerAcordo.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If dsTabelas.Tables("cred_parametros").Rows(0).Item("facordoparcelado") = False Then
            mensagem("Acordo", "Sistema configurado para não aceitar Acordo.")
            Exit Sub
        End If

        ' The client and store come from the focused grid row and reach frmCredAcordo through the
        ' shared structures.
        stCliente.codigo = tbParcelas.Rows(wn_linhadev(GridView1)).Item("codcli")
        stCliente.nome = tbParcelas.Rows(wn_linhadev(GridView1)).Item("nome")
        stCrediario.lojaacordo = tbParcelas.Rows(wn_linhadev(GridView1)).Item("cod_lojacadastro")
        ' This flag is reset before the dialog so that a confirmation left from an earlier
        ' agreement cannot open the print options.
        stCrediario.confirma = False

        frmCredAcordo.ShowDialog()
        If stCrediario.confirma Then
            frmCredOpcoesImpressao.ShowDialog()
        End If
    End Sub
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' The store combo can be used only when option value 1 is chosen.
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not confirma("Valor Corrigido", "Deseja atualizar valores corrigidos ?") Then Exit Sub

        Dim I As Integer
        ' The fine and interest settings come from the first row of cred_parametros, so that table
        ' must hold at least one row.
        Dim percmulta As Single = dsTabelas.Tables("cred_parametros").Rows(0).Item("vlmulta")
        Dim diasmulta As Integer = dsTabelas.Tables("cred_parametros").Rows(0).Item("vldiasmulta")
        Dim vlcontagem As Integer = dsTabelas.Tables("cred_parametros").Rows(0).Item("vliniciocontagem")
        Dim valorcor As Single

        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = tbParcelas.Rows.Count
        ProgressBarControl1.Properties.Minimum = 0
        ' Every row is recalculated, marked or not. The bar's maximum is the row count and it
        ' steps once per row; Update repaints it while the loop runs.
        For I = 0 To tbParcelas.Rows.Count - 1
            With tbParcelas.Rows(I)
                valorcor = calcula_juros_parcela(.Item("statusparcela"), .Item("diasatraso"), .Item("valor"), percmulta, diasmulta, vlcontagem, .Item("liberamulta"), .Item("liberajuros"), dsTabelas.Tables("cred_faixajuros"))
                .Item("valorcorrigido") = valorcor
            End With

            ProgressBarControl1.PerformStep()
            ProgressBarControl1.Update()
        Next
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under the form's name, the same key cmdExcluirLayout uses to remove
        ' it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
