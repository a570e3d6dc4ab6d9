' Handles the print button of the installment-sale print-options form. consiste_impressao first
' checks the user's choices. The wl_contratodeacordo flag then selects one of two sets of model
' columns in the first cred_parametros row, and each ticked document calls the print routine for
' its model number. The two routines shown each build a DevExpress report from the form's
' dsTabelas tables (loja, cred_contrato, cred_parcela, clientes) and its header labels and logo.
' They copy the installments into a new dsCrediarioImp dataset, then preview or print according to
' optVisualizar.
Imports DevExpress.XtraReports.UI

Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Documents print in a fixed order (contract, authorization, carnê), and several can come out
    ''' of one click. A model number with no matching Case prints nothing for that document and
    ''' shows no message.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Validation comes first, so the branches below can compare the flag and the three
        ' checkbox values without meeting DBNull.
        If consiste_impressao() = False Then 'consiste escolhas para impressao
            Exit Sub
        End If

        If IsDBNull(wl_contratodeacordo) Then
            erro_comum("wl_contratodeacordo nulo.")
            Exit Sub
        End If

        ' False reads the modelocontrato, modeloautorizacao and modelocarne columns. Any other
        ' value reads the columns ending in "a" and calls the "a" routines. Each read uses row 0,
        ' so an empty cred_parametros table raises an exception here.
        If wl_contratodeacordo = False Then
            If optContrato.EditValue = True Then
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modelocontrato")
                    Case 1
                        imprimir_contrato01()
                    Case 2
                        imprimir_contrato02()
                    Case 3
                        imprimir_contrato03()
                    Case 4
                        imprimir_contrato04()
                    Case Else
                End Select
            End If
            If optAutorizacao.EditValue = True Then
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modeloautorizacao")
                    Case 1
                        imprimir_autorizacao01()
                    Case 2
                        imprimir_autorizacao02()
                    Case Else
                End Select
            End If
            If optCarne.EditValue = True Then
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modelocarne")
                    Case 1
                        imprimir_carne01()
                    Case 2
                        imprimir_carne02()
                    Case 3
                        imprimir_carne03()
                    Case Else
                End Select
            End If
        Else
            If optContrato.EditValue = True Then
                ' This Select has no Case Else, but the effect is the same: a model outside 1 to 4
                ' prints no contract.
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modelocontratoa")
                    Case 1
                        imprimir_contratoa01()
                    Case 2
                        imprimir_contratoa02()
                    Case 3
                        imprimir_contratoa03()
                    Case 4
                        imprimir_contratoa04()
                End Select
            End If
            If optAutorizacao.EditValue = True Then
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modeloautorizacaoa")
                    Case 1
                        imprimir_autorizacaoa01()
                    Case 2
                        imprimir_autorizacaoa02()
                    Case Else
                End Select
            End If
            If optCarne.EditValue = True Then
                Select Case dsTabelas.Tables("cred_parametros").Rows(0).Item("modelocarnea")
                    Case 1
                        imprimir_carnea01()
                    Case 2
                        imprimir_carnea02()
                    Case 3
                        imprimir_carnea03()
                    Case Else
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns False, after showing a message, in four cases: the flag or any checkbox is DBNull,
    ''' no document is ticked, a cred_parcela row has a DBNull marcar, or the carnê is ticked but no
    ''' installment is marked.
    ''' </summary>
    Public Function consiste_impressao() As Boolean
        Dim i As Integer
        Dim wl_marcado As Boolean = False

        If IsDBNull(wl_contratodeacordo) Then
            erro_comum("wl_contratodeacordo nulo.")
            Return False
        End If
        If IsDBNull(optContrato.EditValue) Then
            erro_comum("optContrato nulo.")
            Return False
        End If
        If IsDBNull(optAutorizacao.EditValue) Then
            erro_comum("optAutorizacao nulo.")
            Return False
        End If
        If IsDBNull(optCarne.EditValue) Then
            erro_comum("optCarne nulo.")
            Return False
        End If
        Try

            ' Both branches apply the same rule: at least one of the three documents must be
            ' ticked.
            If wl_contratodeacordo = True Then
                If optContrato.EditValue = False And optAutorizacao.EditValue = False And optCarne.EditValue = False Then
                    mensagem("Atenção!", "Escolha pelo menos um documento para impressão.")
                    Return False
                End If
            Else
                If optContrato.EditValue = False And optAutorizacao.EditValue = False And optCarne.EditValue = False Then
                    mensagem("Atenção!", "Escolha pelo menos um documento para impressão.")
                    Return False
                End If
            End If
            ' Installment marks matter only for the carnê. The scan stops at the first row with
            ' marcar True, so later rows are not checked for DBNull.
            If optCarne.EditValue = True Then
                For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
                    With dsTabelas.Tables("cred_parcela").Rows(i)
                        If IsDBNull(.Item("marcar")) Then
                            erro_comum("marcar nulo.")
                            Return False
                        End If
                        If .Item("marcar") = True Then
                            wl_marcado = True
                            Exit For
                        End If
                    End With
                Next
                If wl_marcado = False Then
                    mensagem("Atenção!", "Selecione pelo menos uma parcela para impressão.")
                    Return False
                End If
            End If
        Catch ex As Exception
            ' An exception raised inside the Try is reported and then falls through to Return
            ' True, so the caller goes on to print.
            erro_comum(Err.Description & " - Rotina de Consistência.")
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Fills the rptCredContrato01 header from the store row and the form labels, the totals from
    ''' row 0 of cred_contrato, and the customer from row 0 of clientes. It then binds the
    ''' installment list and previews or prints a single copy.
    ''' </summary>
    Public Function imprimir_contrato01() As Boolean
        Dim wl_complemento As String = ""
        With dsTabelas.Tables("loja").Rows(0)
            wl_complemento = "CNPJ: " & .Item("cnpj") & "   -   IE: " & .Item("ie") & "   -   Fone: " & .Item("fone")
        End With
        Dim ds As New dsCrediarioImp
        Dim rpt As New rptCredContrato01
        With rpt
            .lblNumero.Text = "Nº do Contrato: " & dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblLoja1.Text = LabelControl1.Text
            ' lblLoja11 repeats the store name from LabelControl1 with a trailing comma.
            .lblLoja11.Text = LabelControl1.Text + ","
            .lblLoja2.Text = LabelControl2.Text
            .lblLoja3.Text = LabelControl3.Text
            .lblLoja4.Text = LabelControl4.Text
            .lblLoja5.Text = wl_complemento
            .XrPictureBox1.Image = pctLogo710x355.Image
        End With
        rpt.ShowPrintMarginsWarning = False
        ' Today is the fallback. If no cred_parcela row has nparcela = 1, the first due date
        ' printed is today's date.
        Dim wl_dtvencimento1 As Date = Today
        Dim i, j As Integer
        'buscando a primeira parcela
        For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(i)
                If .Item("nparcela") = 1 Then
                    wl_dtvencimento1 = .Item("dtvencimento")
                    Exit For
                End If
            End With
        Next
        With rpt
            .lblCompra.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
            .lblEntrada.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblSaldoParcial.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlsaldo"), "n2")
            .lblJuros.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vljuros"), "n2")
            .lblTAC.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltac"), "n2")
            .lblSaldo.Text = "R$ " + Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            ' find_dataset_dec is given the cred_parcela table, the nparcela column, the valor
            ' column and the key 1. This is the same installment number used above for the first
            ' due date.
            .lblValorParcelas.Text = "R$ " + Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblVence1.Text = Format(wl_dtvencimento1, "d")
            .lblDataCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            .lblCliente.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblClienteTop.Text = "Cliente: " & Me.dsTabelas.Tables("clientes").Rows(0).Item("nome")
            ' A codpessoa of 1 prints the cpf column; any other value prints the cnpj column in
            ' the same label.
            If Me.dsTabelas.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                .lblCPF.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("cpf")
            Else
                .lblCPF.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("cnpj")
            End If
        End With
        ' Rows with nparcela 0 are left out and the rest are copied in table order. For example,
        ' rows numbered 0, 1 and 2 give carne01 two rows.
        For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(i)
                If .Item("nparcela") <> 0 Then
                    ds.Tables("carne01").Rows.Add()
                    ' j is the index of the row just added, because Rows.Add() appends at the end.
                    j = ds.Tables("carne01").Rows.Count - 1
                    ds.Tables("carne01").Rows(j).Item("descrparcela") = .Item("descrparcela")
                    ' The date and value are stored already formatted as text ("d" short date, "R$
                    ' " plus "n2"), so the report shows them as given.
                    ds.Tables("carne01").Rows(j).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                    ds.Tables("carne01").Rows(j).Item("valor") = "R$ " + Format(.Item("valor"), "n2")
                End If
            End With
        Next
        ' The report binds to the new dsCrediarioImp dataset, not to dsTabelas.
        rpt.DataSource = ds
        ' A True optVisualizar opens the preview window. Otherwise the report goes straight to the
        ' printer with no preview.
        If Me.optVisualizar.EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If
        ' Always returns True. Failures show up only as exceptions from the table and row lookups
        ' above.
        Return True
    End Function
    ''' <summary>
    ''' Builds the same data as imprimir_contrato01 on the rptCredContrato02 layout, with these
    ''' differences. The amounts have no "R$ " prefix, and the phone has its own label. lblLoja3
    ''' takes LabelControl4, so LabelControl3 is not used. The interest and penalty text comes from
    ''' retorna_string_multa_juros.
    ''' </summary>
    Public Function imprimir_contrato02() As Boolean
        Dim wl_complemento As String = ""
        Dim wl_complemento2 As String = ""
        With dsTabelas.Tables("loja").Rows(0)
            wl_complemento = "CNPJ: " & .Item("cnpj") & " - IE: " & .Item("ie")
            wl_complemento2 = "Fone: " & .Item("fone")
        End With
        Dim ds As New dsCrediarioImp
        Dim rpt As New rptCredContrato02
        ' The print-margins warning is turned off before the fields are filled.
        rpt.ShowPrintMarginsWarning = False
        With rpt
            .lblLoja1.Text = LabelControl1.Text
            ' Unlike the first layout, lblLoja11 gets the store name without a comma.
            .lblLoja11.Text = LabelControl1.Text
            .lblLoja2.Text = LabelControl2.Text
            .lblLoja3.Text = LabelControl4.Text
            .lblLoja4.Text = wl_complemento2
            .lblLoja5.Text = wl_complemento
            .XrPictureBox1.Image = pctLogo710x355.Image
            .txtTextoJurosMulta.Text = retorna_string_multa_juros()
        End With

        Dim wl_dtvencimento1 As Date = Today
        Dim i, j As Integer
        'buscando a primeira parcela
        For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(i)
                If .Item("nparcela") = 1 Then
                    wl_dtvencimento1 = .Item("dtvencimento")
                    Exit For
                End If
            End With
        Next
        With rpt
            ' The contract number goes into its own label with no "Nº do Contrato:" prefix.
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblSaldo.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblVence1.Text = Format(wl_dtvencimento1, "d")
            .lblDataCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            .lblCliente.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("nome")
            If Me.dsTabelas.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                .lblCPF.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("cpf")
            Else
                .lblCPF.Text = Me.dsTabelas.Tables("clientes").Rows(0).Item("cnpj")
            End If
        End With
        For i = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(i)
                ' Same copy rule as imprimir_contrato01: installment 0 is skipped, and the other
                ' rows keep "R$ " on their formatted values.
                If .Item("nparcela") <> 0 Then
                    ds.Tables("carne01").Rows.Add()
                    j = ds.Tables("carne01").Rows.Count - 1
                    ds.Tables("carne01").Rows(j).Item("descrparcela") = .Item("descrparcela")
                    ds.Tables("carne01").Rows(j).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                    ds.Tables("carne01").Rows(j).Item("valor") = "R$ " + Format(.Item("valor"), "n2")
                End If
            End With
        Next
        rpt.DataSource = ds
        If Me.optVisualizar.EditValue = True Then
            rpt.ShowPreview()
        Else
            ' Printing calls Print twice, so two copies are produced, while the preview opens
            ' once.
            rpt.Print()
            rpt.Print()
        End If
        Return True
    End Function
End Class
