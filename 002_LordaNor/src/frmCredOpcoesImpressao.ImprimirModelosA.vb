' Builds and outputs the printed documents for a credit settlement: a settlement contract, two
' authorization slips and three booklet layouts, each on its own DevExpress report class. Every
' method reads row 0 of tables in the form's dsTabelas dataset ("loja", "clientes",
' "cred_contrato" and others) and copies values into report labels. The contract and booklet
' methods also fill a new dsCrediarioImp table row by row and bind it as the report's data source.
' The optVisualizar editor chooses between on-screen preview and direct printing. The methods
' share only the form's dataset and controls, so dsTabelas must already hold at least one row in
' each table a method reads, and each returns True whenever it finishes without an exception.
Imports DevExpress.XtraReports.UI
Imports LordaNor.Rotinas

Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the settlement contract with the store header, the first due date, the list of settled
    ''' contracts, contract totals and the client document, then binds a grid of numbered
    ''' installments. When not previewing it prints two copies.
    ''' </summary>
    Public Function imprimir_contratoa04() As Boolean

        Dim rData As DataRow
        Dim stTitCNPJ As String = ""
        Dim stTitFone As String = ""
        Dim cDiferenca As Int32
        Dim stDataParcela As Date
        Dim nLinha As Int32

        ' Only row 0 of "loja" is read; an empty table raises an exception here, before any report
        ' is created.
        rData = dsTabelas.Tables("loja").Rows(0)
        stTitCNPJ = "CNPJ: " & rData("cnpj") & " - IE: " & rData("ie")
        stTitFone = "Fone: " & rData("fone")
        rData = Nothing
        Dim dsCarne As New dsCrediarioImp
        Dim rpt As New rptCredContratoAcordo04

        rpt.ShowPrintMarginsWarning = False
        With rpt
            .lblLoja1.Text = LabelControl1.Text
            .lblLoja11.Text = LabelControl1.Text
            .lblLoja2.Text = LabelControl2.Text
            .lblLoja3.Text = LabelControl4.Text
            .lblLoja4.Text = stTitFone
            .lblLoja5.Text = stTitCNPJ
            .XrPictureBox1.Image = pctLogo710x355.Image
            .txtTextoJurosMulta.Text = retorna_string_multa_juros()
        End With

        ' Today is only the fallback: the loop replaces it with the due date of the first row
        ' whose nparcela is 1, and Exit For keeps that first match. With no such row the label
        ' shows today's date.
        stDataParcela = Today
        For nLinha = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)
                If .Item("nparcela") = 1 Then
                    stDataParcela = CDate(.Item("dtvencimento"))
                    Exit For
                End If
            End With
        Next

        ' Picks singular or plural wording: two or more rows in "cred_acordo" give the plural
        ' sentence, one or zero rows the singular.
        If dsTabelas.Tables("cred_acordo").Rows.Count > 1 Then
            rpt.lblTextoQuitacao.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação aos seguintes contratos do cliente:"
        Else
            rpt.lblTextoQuitacao.Text = "Este Contrato de Acordo, após integralmente quitado, dá quitação ao seguinte contrato do cliente:"
        End If

        ' Joins every ncontrato of "cred_acordo" with ", "; rows 101, 102 and 107 give "101, 102,
        ' 107". An empty table leaves the label blank.
        Dim stContratos As String = ""
        For nLinha = 0 To dsTabelas.Tables("cred_acordo").Rows.Count - 1
            With dsTabelas.Tables("cred_acordo").Rows(nLinha)
                If stContratos = "" Then
                    stContratos = .Item("ncontrato")
                Else
                    stContratos = stContratos & ", " & .Item("ncontrato")
                End If
            End With
        Next
        rpt.lblContratosAnteriores.Text = stContratos

        With rpt
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblSaldo.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            ' The installment value comes from find_dataset_dec over "cred_parcela", passing the
            ' key column nparcela, the value column valor and the key 1.
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblVence1.Text = Format(stDataParcela, "d")
            .lblDataCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            ' A codpessoa of 1 shows the cpf column; any other value shows cnpj.
            If dsTabelas.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cpf")
            Else
                .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cnpj")
            End If
        End With

        dsCarne.Tables("carne01").Rows.Clear()
        For nLinha = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)

                ' Rows whose nparcela is 0 are left out of the grid; every other row becomes one
                ' grid line.
                If .Item("nparcela") <> 0 Then
                    dsCarne.Tables("carne01").Rows.Add()
                    ' Rows.Add() appends a blank row, and count minus one is its index, so the
                    ' following assignments fill the row just added.
                    cDiferenca = dsCarne.Tables("carne01").Rows.Count - 1
                    dsCarne.Tables("carne01").Rows(cDiferenca).Item("descrparcela") = .Item("descrparcela")
                    dsCarne.Tables("carne01").Rows(cDiferenca).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                    ' Values are stored as preformatted text; "n2" follows the current culture, so
                    ' 1234.5 becomes "R$ " followed by 1234.5 with group separator and two
                    ' decimals.
                    dsCarne.Tables("carne01").Rows(cDiferenca).Item("valor") = "R$ " & Format(.Item("valor"), "n2")
                End If

            End With
        Next

        ' With no numbered installments the grid sections are hidden and the due-date caption is
        ' switched to the down payment wording, with "A VISTA" overwriting the date set earlier.
        If dsCarne.Tables("carne01").Rows.Count = 0 Then
            rpt.GroupHeader1.Visible = False
            rpt.Detail.Visible = False
            rpt.GroupFooter1.Visible = False
            rpt.lblTextoVence.Text = "Vencimento da Entrada:"
            rpt.lblVence1.Text = "A VISTA"
        End If
        ' The data source is set only after every row is in place.
        rpt.DataSource = dsCarne

        ' True previews; any other value prints.
        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            ' Each Print call sends one job, so this branch produces two identical copies.
            rpt.Print()
            rpt.Print()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Fills an authorization slip with client, contract, plan, purchase value, down payment,
    ''' installment count and value, the store's fantasia, the current user's descricao and a date,
    ''' then previews or prints one copy. It has no data source; everything is set on labels.
    ''' </summary>
    Public Function imprimir_autorizacaoa01() As Boolean

        Dim rpt As New rptCredAutorizacaoAcordo01
        With rpt
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            ' Only row 0 of "cred_planos" is used, so the table must hold the plan of this
            ' contract in its first row.
            .lblPlano.Text = dsTabelas.Tables("cred_planos").Rows(0).Item("descricao")
            .lblCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblLoja.Text = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
            .lblUsuario.Text = stUsuario.descricao
            ' The date comes from the "datahoje" table, not from the local clock.
            .lblData.Text = dsTabelas.Tables("datahoje").Rows(0).Item("hoje")
            ' The barcode encodes the contract number, the same value shown in lblContrato.
            .XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        End With

        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Sets the same fields as imprimir_autorizacaoa01 on the rptCredAutorizacaoAcordo02 layout,
    ''' and additionally turns off the printing margins warning.
    ''' </summary>
    Public Function imprimir_autorizacaoa02() As Boolean

        Dim rpt As New rptCredAutorizacaoAcordo02
        rpt.ShowPrintMarginsWarning = False
        With rpt
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblPlano.Text = dsTabelas.Tables("cred_planos").Rows(0).Item("descricao")
            .lblCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblLoja.Text = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
            .lblUsuario.Text = stUsuario.descricao
            .lblData.Text = dsTabelas.Tables("datahoje").Rows(0).Item("hoje")
            .XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        End With

        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds a booklet with one "carne01" row per installment whose marcar is True, repeating
    ''' contract, store and client data on each row, then adds the logo and a contract barcode.
    ''' </summary>
    Public Function imprimir_carnea01() As Boolean

        Dim nLinha As Int32
        Dim cDiferenca As Int32
        Dim stEnderecoLoja As String
        Dim rData As DataRow

        rData = dsTabelas.Tables("loja").Rows(0)
        ' Joins street type, street and number as "type street, number"; "Rua", "Central", "45"
        ' gives "Rua Central, 45". If all three are blank the trimmed result is just ",".
        stEnderecoLoja = Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero"))
        stEnderecoLoja = Trim(stEnderecoLoja)
        rData = Nothing
        Dim dsCarne As New dsCrediarioImp
        Dim rpt As New rptCredCarneAcordo01

        For nLinha = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)
                ' Unmarked installments are skipped, so an empty selection yields a report with no
                ' rows.
                If Not .Item("marcar") = True Then Continue For

                dsCarne.Tables("carne01").Rows.Add()
                cDiferenca = dsCarne.Tables("carne01").Rows.Count - 1
                ' Contract, store and client values are copied into every row so each booklet slip
                ' can show them from its own row.
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("descrparcela") = .Item("descrparcela")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("valor") = "R$ " & Format(.Item("valor"), "n2")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("enderecoloja") = stEnderecoLoja
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("cidadeloja") = dsTabelas.Tables("loja").Rows(0).Item("cidade")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("foneloja") = "Fone: " & dsTabelas.Tables("loja").Rows(0).Item("fone")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("nomecliente") = dsTabelas.Tables("clientes").Rows(0).Item("nome")
                ' Always the cpf column, unlike the contract method, which checks codpessoa.
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("cpfcliente") = dsTabelas.Tables("clientes").Rows(0).Item("cpf")

            End With
        Next

        rpt.XrPictureBox1.Image = pctLogo710x355.Image
        rpt.XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        rpt.DataSource = dsCarne
        ' Set after DataSource here; either order is before the preview or print call below.
        rpt.ShowPrintMarginsWarning = False

        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds the richer booklet layout in the "carne02" table: besides the fields of
    ''' imprimir_carnea01 it adds the store's fantasia and the client's address, city, CEP, RG,
    ''' birth date and corrected value. No barcode is set and the margins warning stays on.
    ''' </summary>
    Public Function imprimir_carnea02() As Boolean

        Dim nLinha As Int32
        Dim cDiferenca As Int32
        Dim stEnderecoLoja As String
        Dim stEnderecoCliente As String
        Dim rData As DataRow

        rData = dsTabelas.Tables("loja").Rows(0)
        stEnderecoLoja = Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero"))
        stEnderecoLoja = Trim(stEnderecoLoja)
        rData = Nothing
        rData = dsTabelas.Tables("clientes").Rows(0)
        ' The client address uses the same "type street, number" pattern as the store address.
        stEnderecoCliente = Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero"))
        stEnderecoCliente = Trim(stEnderecoCliente)
        ' The complement is appended after " - " only when it is not blank, so "Rua Central, 45"
        ' with complement "Apto 2" becomes "Rua Central, 45 - Apto 2".
        If Not Trim(rData("complemento")) = "" Then
            stEnderecoCliente = stEnderecoCliente & " - " & Trim(rData("complemento"))
            stEnderecoCliente = Trim(stEnderecoCliente)
        End If
        rData = Nothing
        Dim dsCarne As New dsCrediarioImp
        Dim rpt As New rptCredCarneAcordo02

        For nLinha = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)
                If Not .Item("marcar") = True Then Continue For

                dsCarne.Tables("carne02").Rows.Add()
                cDiferenca = dsCarne.Tables("carne02").Rows.Count - 1
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("descrparcela") = .Item("descrparcela")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("valor") = "R$ " & Format(.Item("valor"), "n2")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("fantasia") = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("enderecoloja") = stEnderecoLoja
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("cidadeloja") = dsTabelas.Tables("loja").Rows(0).Item("cidade")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("foneloja") = "Fone: " & dsTabelas.Tables("loja").Rows(0).Item("fone")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("nomecliente") = dsTabelas.Tables("clientes").Rows(0).Item("nome")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("enderecocliente") = stEnderecoCliente
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("cidadecliente") = dsTabelas.Tables("clientes").Rows(0).Item("cidade")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("cepcliente") = dsTabelas.Tables("clientes").Rows(0).Item("cep")
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("rgcliente") = dsTabelas.Tables("clientes").Rows(0).Item("rg_numero")
                ' Birth date is formatted with the culture's short date pattern and stored as
                ' text.
                dsCarne.Tables("carne02").Rows(cDiferenca).Item("nascimento") = Format(dsTabelas.Tables("clientes").Rows(0).Item("nascimento"), "d")
                ' Equal values leave the corrected field blank so the slip shows only one amount;
                ' valor 100 with valorcorrigido 112.4 instead prints "R$ " followed by 112.4 with
                ' two decimals.
                If .Item("valorcorrigido") = .Item("valor") Then
                    dsCarne.Tables("carne02").Rows(cDiferenca).Item("valorcorrigido") = ""
                Else
                    dsCarne.Tables("carne02").Rows(cDiferenca).Item("valorcorrigido") = "R$ " & Format(.Item("valorcorrigido"), "n2")
                End If

            End With
        Next

        rpt.XrPictureBox1.Image = pctLogo710x355.Image
        rpt.DataSource = dsCarne

        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Produces the same "carne01" rows, logo and barcode as imprimir_carnea01, but on the
    ''' rptCredCarneAcordo03 layout.
    ''' </summary>
    Public Function imprimir_carnea03() As Boolean

        Dim nLinha As Int32
        Dim cDiferenca As Int32
        Dim stEnderecoLoja As String
        Dim rData As DataRow

        rData = dsTabelas.Tables("loja").Rows(0)
        stEnderecoLoja = Trim(rData("tipologradouro")) & " " & Trim(rData("logradouro")) & ", " & Trim(rData("numero"))
        stEnderecoLoja = Trim(stEnderecoLoja)
        rData = Nothing
        Dim dsCarne As New dsCrediarioImp
        Dim rpt As New rptCredCarneAcordo03

        For nLinha = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(nLinha)
                If Not .Item("marcar") = True Then Continue For

                ' Writes to "carne01", the table imprimir_carnea01 also uses, so this layout binds
                ' to the same columns.
                dsCarne.Tables("carne01").Rows.Add()
                cDiferenca = dsCarne.Tables("carne01").Rows.Count - 1
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("ncontrato") = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("descrparcela") = .Item("descrparcela")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("vencimento") = Format(.Item("dtvencimento"), "d")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("valor") = "R$ " & Format(.Item("valor"), "n2")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("enderecoloja") = stEnderecoLoja
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("cidadeloja") = dsTabelas.Tables("loja").Rows(0).Item("cidade")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("foneloja") = "Fone: " & dsTabelas.Tables("loja").Rows(0).Item("fone")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("nomecliente") = dsTabelas.Tables("clientes").Rows(0).Item("nome")
                dsCarne.Tables("carne01").Rows(cDiferenca).Item("cpfcliente") = dsTabelas.Tables("clientes").Rows(0).Item("cpf")

            End With
        Next

        rpt.XrPictureBox1.Image = pctLogo710x355.Image
        ' The barcode carries the contract number, identical on every slip.
        rpt.XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        rpt.DataSource = dsCarne
        rpt.ShowPrintMarginsWarning = False

        If [optVisualizar].EditValue = True Then
            rpt.ShowPreview()
        Else
            rpt.Print()
        End If

        Return True

    End Function

End Class
