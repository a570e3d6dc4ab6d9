Imports DevExpress.XtraReports.UI

Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Same fields as imprimir_autorizacao01, on the model 02 layout, with the print margins warning
    ''' switched off.
    ''' </summary>
    Public Function imprimir_autorizacao02() As Boolean

        Dim rpt1 As New rptCredAutorizacaoCompra02
        ' Turning off the margins warning stops DevExpress from asking about margins outside the
        ' printable area before printing.
        rpt1.ShowPrintMarginsWarning = False
        With rpt1
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblPlano.Text = dsTabelas.Tables("cred_planos").Rows(0).Item("descricao")
            .lblCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblLoja.Text = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
            .lblUsuario.Text = stUsuario.descricao
            ' The printed date comes from the server's datahoje table rather than the local clock,
            ' the same date used for late days when the form loaded.
            .lblData.Text = dsTabelas.Tables("datahoje").Rows(0).Item("hoje")
            ' The barcode encodes the contract number, the same value shown in lblContrato.
            .XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        End With

        mostrar_relatorio(rpt1)

        Return True
    End Function

    ''' <summary>
    ''' Booklet slips for the marked installments, as imprimir_carnea01 does for an agreement.
    ''' </summary>
    Public Function imprimir_carne01() As Boolean
        Dim rpt As New rptCredCarne01
        ' Each booklet model passes its own picture box and barcode, so imprimir_carne_marcadas
        ' can fill them without knowing the report type; models 01 and 03 differ only in layout.
        Return imprimir_carne_marcadas(rpt, rpt.XrPictureBox1, rpt.XrBarCode1)
    End Function

    ''' <summary>
    ''' Booklet slips for the marked installments with the customer's address, RG, birth date and
    ''' corrected value, as imprimir_carnea02 does for an agreement.
    ''' </summary>
    Public Function imprimir_carne02() As Boolean

        Dim stEnderecoLoja As String
        Dim stEnderecoCliente As String
        Dim rData As DataRow

        ' rData is reused: it holds the store row here and the customer row from the next
        ' assignment on, and the loop below reads every customer field through it.
        rData = dsTabelas.Tables("loja").Rows(0)
        ' The store address leaves out the complement, while the customer address below adds it.
        stEnderecoLoja = Trim(Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero")))
        rData = dsTabelas.Tables("clientes").Rows(0)
        stEnderecoCliente = Trim(Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero")))
        ' A blank complement adds nothing, so no trailing " - " appears; type "Rua", street "A",
        ' number "10" and complement "fundos" give "Rua A, 10 - fundos".
        If Not Trim(rData("complemento")) = "" Then
            stEnderecoCliente = Trim(stEnderecoCliente & " - " & Trim(rData("complemento")))
        End If
        ' dsCrediarioImp supplies the carne02 table the report is bound to; its rows exist only
        ' for printing.
        Dim dsCarne As New dsCrediarioImp
        Dim rpt As New rptCredCarne02

        For Each r As DataRow In dsTabelas.Tables("cred_parcela").Rows
            ' Only installments ticked in the grid's marcar column become slips; with none ticked
            ' the report is still shown, with no slip rows.
            If Not r("marcar") = True Then Continue For

            Dim nova As DataRow = dsCarne.Tables("carne02").Rows.Add()
            nova("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            nova("descrparcela") = r("descrparcela")
            ' Dates use the current culture's short date pattern, and amounts use two decimals in
            ' its number format.
            nova("vencimento") = Format(r("dtvencimento"), "d")
            nova("valor") = "R$ " & Format(r("valor"), "n2")
            nova("fantasia") = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
            nova("enderecoloja") = stEnderecoLoja
            nova("cidadeloja") = dsTabelas.Tables("loja").Rows(0).Item("cidade")
            nova("foneloja") = "Fone: " & dsTabelas.Tables("loja").Rows(0).Item("fone")
            nova("nomecliente") = rData("nome")
            nova("enderecocliente") = stEnderecoCliente
            nova("cidadecliente") = rData("cidade")
            nova("cepcliente") = rData("cep")
            nova("rgcliente") = rData("rg_numero")
            nova("nascimento") = Format(rData("nascimento"), "d")
            ' The corrected value prints only when it differs from the value.
            If r("valorcorrigido") = r("valor") Then
                nova("valorcorrigido") = ""
            Else
                nova("valorcorrigido") = "R$ " & Format(r("valorcorrigido"), "n2")
            End If
        Next

        ' The logo is the image carregar_logo put in pctLogo710x355, or Nothing when that load
        ' failed, in which case the slips print without it.
        rpt.XrPictureBox1.Image = pctLogo710x355.Image
        ' The report is bound only after all slip rows exist.
        rpt.DataSource = dsCarne

        mostrar_relatorio(rpt)

        Return True
    End Function

    ''' <summary>
    ''' The carne01 slips of model 01 on the model 03 layout.
    ''' </summary>
    Public Function imprimir_carne03() As Boolean
        Dim rpt As New rptCredCarne03
        Return imprimir_carne_marcadas(rpt, rpt.XrPictureBox1, rpt.XrBarCode1)
    End Function

    ''' <summary>
    ''' One carne01 slip per marked installment, with the store and customer on each slip, under the
    ''' logo and the contract's barcode of the model's layout.
    ''' </summary>
    Private Function imprimir_carne_marcadas(rpt As XtraReport, foto As XRPictureBox, barra As XRLabel) As Boolean
        Dim dsCarne As New dsCrediarioImp
        ' The store row and its address are read once, outside the loop, because they are the same
        ' on every slip.
        Dim rData As DataRow = dsTabelas.Tables("loja").Rows(0)
        Dim stEnderecoLoja As String = Trim(Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero")))

        For nLinha As Integer = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)
                ' Unticked installments are skipped, as in imprimir_carne02.
                If Not .Item("marcar") = True Then Continue For

                Dim nova As DataRow = dsCarne.Tables("carne01").Rows.Add()
                nova("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
                nova("descrparcela") = .Item("descrparcela")
                nova("vencimento") = Format(.Item("dtvencimento"), "d")
                nova("valor") = "R$ " & Format(.Item("valor"), "n2")
                nova("enderecoloja") = stEnderecoLoja
                nova("cidadeloja") = rData("cidade")
                nova("foneloja") = "Fone: " & rData("fone")
                nova("nomecliente") = dsTabelas.Tables("clientes").Rows(0).Item("nome")
                ' This slip always prints the CPF, whatever codpessoa holds, unlike
                ' documento_cliente, which the contracts use.
                nova("cpfcliente") = dsTabelas.Tables("clientes").Rows(0).Item("cpf")
            End With
        Next

        foto.Image = pctLogo710x355.Image
        ' The barcode is set once on the report control with the contract number, not per
        ' installment.
        barra.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        rpt.DataSource = dsCarne
        rpt.ShowPrintMarginsWarning = False
        mostrar_relatorio(rpt)
        Return True
    End Function

    ''' <summary>
    ''' Model 01 of the contract for an agreement: the same fields as imprimir_contrato01, plus the
    ''' contracts it settles; with no numbered installment it prints as a cash payment.
    ''' </summary>
    Public Function imprimir_contratoa01() As Boolean
        Dim wl_complemento As String = ""
        With dsTabelas.Tables("loja").Rows(0)
            ' The store's CNPJ, IE and phone are joined into a single line, separated by "   -
            ' ".
            wl_complemento = "CNPJ: " & .Item("cnpj") & "   -   IE: " & .Item("ie") & "   -   Fone: " & .Item("fone")
        End With
        Dim rpt As New rptCredContratoAcordo01
        rpt.ShowPrintMarginsWarning = False
        With rpt
            .lblNumero.Text = "Nº do Contrato: " & dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            ' The store lines are copied from the labels Load built from the loja row, so this
            ' method depends on Load having run; lblLoja11 repeats the name with a trailing comma.
            .lblLoja1.Text = LabelControl1.Text
            .lblLoja11.Text = LabelControl1.Text + ","
            .lblLoja2.Text = LabelControl2.Text
            .lblLoja3.Text = LabelControl3.Text
            .lblLoja4.Text = LabelControl4.Text
            .lblLoja5.Text = wl_complemento
            .XrPictureBox1.Image = pctLogo710x355.Image
        End With
        ' Fills the settling sentence and the list of settled contracts from cred_acordo.
        preencher_quitacao(rpt.lblTextoQuitacao, rpt.lblContratosAnteriores)

        With dsTabelas.Tables("cred_contrato").Rows(0)
            rpt.lblEntrada.Text = "R$ " + Format(.Item("vlentrada"), "n2")
            rpt.lblSaldoParcial.Text = "R$ " + Format(.Item("vlsaldo"), "n2")
            rpt.lblJuros.Text = "R$ " + Format(.Item("vljuros"), "n2")
            rpt.lblTAC.Text = "R$ " + Format(.Item("vltac"), "n2")
            rpt.lblSaldo.Text = "R$ " + Format(.Item("vltotal"), "n2")
            rpt.lblParcelas.Text = Format(.Item("qtdparcelas"), "n0")
            rpt.lblDataCompra.Text = Format(.Item("dtemissao"), "d")
        End With
        With rpt
            .lblValorParcelas.Text = "R$ " + Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            ' primeiro_vencimento falls back to today when there is no installment 1;
            ' montar_parcelas_contrato later replaces this text with "A VISTA" when no numbered
            ' installment exists, so it must run after this line.
            .lblVence1.Text = Format(primeiro_vencimento(), "d")
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblClienteTop.Text = "Cliente: " & dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblCPF.Text = documento_cliente()
        End With

        ' Sets the report's DataSource to the installment schedule, replacing any earlier source,
        ' and hides the group header, detail and group footer when the schedule is empty.
        montar_parcelas_contrato(rpt, New Band() {rpt.GroupHeader1, rpt.Detail, rpt.GroupFooter1}, rpt.lblTextoVence, rpt.lblVence1)

        mostrar_relatorio(rpt)
        Return True
    End Function

    ''' <summary>
    ''' Model 02 of the contract for an agreement: the fields of imprimir_contrato02 plus the
    ''' contracts it settles; two copies go to the printer.
    ''' </summary>
    Public Function imprimir_contratoa02() As Boolean
        Dim rpt As New rptCredContratoAcordo02
        rpt.ShowPrintMarginsWarning = False
        With rpt
            .lblLoja1.Text = LabelControl1.Text
            .lblLoja11.Text = LabelControl1.Text
            .lblLoja2.Text = LabelControl2.Text
            ' lblLoja3 takes the city, state and CEP line; the neighbourhood line in LabelControl3
            ' is not printed on this model.
            .lblLoja3.Text = LabelControl4.Text
            .lblLoja4.Text = "Fone: " & dsTabelas.Tables("loja").Rows(0).Item("fone")
            .lblLoja5.Text = "CNPJ: " & dsTabelas.Tables("loja").Rows(0).Item("cnpj") & " - IE: " & dsTabelas.Tables("loja").Rows(0).Item("ie")
            .XrPictureBox1.Image = pctLogo710x355.Image
            .txtTextoJurosMulta.Text = retorna_string_multa_juros()
        End With
        preencher_quitacao(rpt.lblTextoQuitacao, rpt.lblContratosAnteriores)

        With rpt
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblSaldo.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblVence1.Text = Format(primeiro_vencimento(), "d")
            .lblDataCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblCPF.Text = documento_cliente()
        End With

        montar_parcelas_contrato(rpt, New Band() {rpt.GroupHeader1, rpt.Detail, rpt.GroupFooter1}, rpt.lblTextoVence, rpt.lblVence1)

        ' Two copies apply only when printing; with preview on, mostrar_relatorio shows the report
        ' once.
        mostrar_relatorio(rpt, 2)
        Return True
    End Function

    ''' <summary>
    ''' Model 03 of the contract for an agreement: the contract text, promissory note and
    ''' three-slips-per-row booklet of imprimir_contrato03, plus the contracts it settles.
    ''' </summary>
    Public Function imprimir_contratoa03() As Boolean
        ' onde names the section being filled, so an exception can be reported together with the
        ' part where it happened.
        Dim onde As String = "INICIO"
        Dim ds1 As New dsCrediarioImp
        Dim rpt1 As New rptCredContratoAcordo03
        Try
            Dim texto As String
            Dim rLoja As DataRow = dsTabelas.Tables("loja").Rows(0)
            Dim rCliente As DataRow = dsTabelas.Tables("clientes").Rows(0)
            Dim rContrato As DataRow = dsTabelas.Tables("cred_contrato").Rows(0)

            onde = "CABEÇALHO"
            rpt1.lblLoja.Text = rLoja("siglaloja")
            rpt1.lblDataContrato.Text = Format(rContrato("dtemissao"), "d")
            rpt1.lblNumero.Text = rContrato("ncontrato")
            rpt1.XrPictureBox1.Image = pctLogo710x355.Image
            preencher_quitacao(rpt1.lblTextoQuitacao, rpt1.lblContratosAnteriores)

            onde = "CLIENTE"
            rpt1.xrtCliente.Text = rCliente("nome")
            rpt1.xrtCPF.Text = rCliente("cpf")
            rpt1.xrtRG.Text = rCliente("rg_numero")
            ' A null birth date is skipped, leaving xrtNascimento with its designed text.
            If Not IsDBNull(rCliente("nascimento")) Then
                rpt1.xrtNascimento.Text = Format(rCliente("nascimento"), "d")
            End If
            ' Here the complement follows the number after a space, not after " - " as on the
            ' booklets.
            texto = Trim(rCliente("tipologradouro")) + " " + Trim(rCliente("logradouro")) + ", " + Trim(rCliente("numero"))
            If Trim(rCliente("complemento")) <> "" Then
                texto = texto & " " & Trim(rCliente("complemento"))
            End If
            rpt1.lblPendereco.Text = texto
            ' The full address adds neighbourhood, city and state, each after " - ".
            rpt1.xrtEndereco.Text = Trim(texto & " - " & Trim(rCliente("bairro")) & " - " & Trim(rCliente("cidade")) & " - " & Trim(rCliente("estado")))

            onde = "TEXTO"
            texto = Trim(rLoja("tipologradouro")) + " " + Trim(rLoja("logradouro")) + ", " + Trim(rLoja("numero"))
            If Trim(rLoja("complemento")) <> "" Then
                texto = texto & " " & Trim(rLoja("complemento"))
            End If
            ' The designed contract text holds the placeholders <RAZAOLOJA>, <CIDADEESTADO>,
            ' <CNPJ> and <ENDERECO>, each replaced with trimmed store data; Replace leaves the
            ' text unchanged for a placeholder it doesn't contain.
            rpt1.lblTextoContrato.Text = Trim(Trim(rpt1.lblTextoContrato.Text).Replace("<RAZAOLOJA>", Trim(rLoja("razaonfe"))).Replace("<CIDADEESTADO>", Trim(rLoja("cidade")) & " - " & Trim(rLoja("estado"))).Replace("<CNPJ>", Trim(rLoja("cnpj"))).Replace("<ENDERECO>", Trim(texto)))
            rpt1.lblClausula05.Text = Trim(Trim(rpt1.lblClausula05.Text).Replace("<CIDADEESTADO>", Trim(rLoja("cidade")) & " - " & Trim(rLoja("estado"))))
            rpt1.lblRazaoLoja.Text = Trim(rLoja("razaonfe"))

            onde = "NOTA PROMISSÓRIA"
            rpt1.lblPnumero.Text = rContrato("ncontrato")
            rpt1.lblPvalor.Text = "R$ " & Format(rContrato("vltotal"), "n2")
            ' The total in words comes from Rotinas.Extenso, and a row of asterisks is appended
            ' after it.
            rpt1.lblPextenso.Text = Rotinas.Extenso(rContrato("vltotal")) + " *****************************************"
            rpt1.lblPpraca.Text = Trim(rLoja("cidade"))
            rpt1.lblPrazao.Text = Trim(rLoja("razaonfe"))
            rpt1.lblPcnpj.Text = Trim(rLoja("cnpj"))
            rpt1.lblPcliente.Text = rCliente("nome")
            rpt1.lblPcpf.Text = rCliente("cpf")
            rpt1.lblPrg.Text = rCliente("rg_numero")
            rpt1.lblPbairro.Text = Trim(rCliente("bairro"))
            rpt1.lblPcidade.Text = Trim(rCliente("cidade"))
            rpt1.lblPestado.Text = Trim(rCliente("estado"))
            rpt1.lblPcep.Text = Trim(rCliente("cep"))
            rpt1.ShowPrintMarginsWarning = False

            onde = "VALORES"
            rpt1.xrtCompra.Text = "R$ " & Format(rContrato("vlcompra"), "n2")
            rpt1.xrtEntrada.Text = "R$ " & Format(rContrato("vlentrada"), "n2")
            rpt1.xrtSaldoParcial.Text = "R$ " & Format(rContrato("vlsaldo"), "n2")
            rpt1.xrtJuros.Text = "R$ " & Format(rContrato("vljuros"), "n2")
            rpt1.xrtTac.Text = "R$ " & Format(rContrato("vltac"), "n2")
            rpt1.xrtSaldo.Text = "R$ " & Format(rContrato("vltotal"), "n2")
            rpt1.lblCliente.Text = rCliente("nome")
            rpt1.lblCPF.Text = documento_cliente()

            onde = "LOOP PARCELA CONTRATO"
            ' Three installments to a carne03 row, in slots 1, 2 and 3.
            Dim wn_slot As Integer = 0
            ' Installments with nparcela 0 are left out of the booklet; seven numbered
            ' installments give three rows holding 3, 3 and 1, with slots 2 and 3 of the last row
            ' empty.
            For Each r4 As DataRow In dsTabelas.Tables("cred_parcela").Rows
                If r4("nparcela") <> 0 Then
                    ' A new carne03 row is started only when none exists yet or the last one is
                    ' full; fields are then written to the last row by slot number, as
                    ' descrparcela1 to descrparcela3.
                    If wn_slot = 0 Then ds1.Tables("carne03").Rows.Add()
                    wn_slot = wn_slot + 1
                    With ds1.Tables("carne03").Rows(ds1.Tables("carne03").Rows.Count - 1)
                        .Item("descrparcela" & wn_slot) = r4("descrparcela")
                        .Item("vencimento" & wn_slot) = Format(r4("dtvencimento"), "d")
                        .Item("valor" & wn_slot) = "R$ " & Format(r4("valor"), "n2")
                    End With
                    ' Resetting after slot 3 makes the next numbered installment open a new row.
                    If wn_slot = 3 Then wn_slot = 0
                End If
            Next

        Catch ex As Exception
            ' The message joins the error text with the section name, such as " - CLIENTE"; when
            ' any section fails, the report is not shown.
            Rotinas.erro_comum(Err.Description & " - " & onde)
            Return False
        End Try

        ' Binding happens only when every section succeeded.
        rpt1.DataSource = ds1
        mostrar_relatorio(rpt1)
        Return True
    End Function

    ''' <summary>
    ''' The settling text of an agreement contract and the comma list of the contracts it settles.
    ''' </summary>
    Private Sub preencher_quitacao(lblTexto As XRLabel, lblContratos As XRLabel)
        ' More than one settled contract selects the plural wording; one or none selects the
        ' singular.
        If dsTabelas.Tables("cred_acordo").Rows.Count > 1 Then
            lblTexto.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação aos seguintes contratos do cliente:"
        Else
            lblTexto.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação ao seguinte contrato do cliente:"
        End If
        Dim stContratos As String = ""
        For Each r As DataRow In dsTabelas.Tables("cred_acordo").Rows
            ' Contract numbers are joined with ", " in table order; 101 and 205 give "101, 205",
            ' and an empty cred_acordo leaves the label empty.
            If stContratos = "" Then
                stContratos = r("ncontrato")
            Else
                stContratos = stContratos & ", " & r("ncontrato")
            End If
        Next
        lblContratos.Text = stContratos
    End Sub

    ''' <summary>
    ''' The customer's CPF when codpessoa is 1, the CNPJ otherwise.
    ''' </summary>
    Private Function documento_cliente() As String
        With dsTabelas.Tables("clientes").Rows(0)
            ' Any codpessoa other than 1 returns the CNPJ column.
            If .Item("codpessoa") = 1 Then Return .Item("cpf")
            Return .Item("cnpj")
        End With
    End Function

    ''' <summary>
    ''' Due date of installment 1; today when there is none.
    ''' </summary>
    Private Function primeiro_vencimento() As Date
        For Each r As DataRow In dsTabelas.Tables("cred_parcela").Rows
            ' The first row with nparcela 1 wins; the fallback uses the local clock, not the
            ' server's datahoje date.
            If r("nparcela") = 1 Then Return r("dtvencimento")
        Next
        Return Today
    End Function

    ''' <summary>
    ''' One carne01 line per numbered installment, for the schedule printed inside the contract; with
    ''' none the schedule's bands are hidden and the entry prints as a cash payment.
    ''' </summary>
    Private Sub montar_parcelas_contrato(rpt As XtraReport, bandas() As Band, lblTextoVence As XRLabel, lblVence1 As XRLabel)
        Dim ds As New dsCrediarioImp
        For Each r As DataRow In dsTabelas.Tables("cred_parcela").Rows
            ' Rows with nparcela 0 stay out of the schedule, so a contract with only an entry
            ' yields no lines.
            If r("nparcela") <> 0 Then
                Dim nova As DataRow = ds.Tables("carne01").Rows.Add()
                nova("descrparcela") = r("descrparcela")
                nova("vencimento") = Format(r("dtvencimento"), "d")
                nova("valor") = "R$ " + Format(r("valor"), "n2")
            End If
        Next
        ' With no schedule lines, the bands passed in are hidden rather than left printing empty.
        If ds.Tables("carne01").Rows.Count = 0 Then
            For Each banda As Band In bandas
                banda.Visible = False
            Next
            lblTextoVence.Text = "Vencimento da Entrada:"
            lblVence1.Text = "A VISTA"
        End If
        rpt.DataSource = ds
    End Sub

    ''' <summary>
    ''' Preview, or wn_copias copies straight to the printer.
    ''' </summary>
    Private Sub mostrar_relatorio(rpt As XtraReport, Optional wn_copias As Integer = 1)
        ' optVisualizar starts unticked on Load, so printing is the default; preview ignores
        ' wn_copias.
        If optVisualizar.EditValue = True Then
            rpt.ShowPreview()
        Else
            ' Each pass calls Print again; a wn_copias of zero or less prints nothing.
            For wn_copia As Integer = 1 To wn_copias
                rpt.Print()
            Next
        End If
    End Sub

End Class
