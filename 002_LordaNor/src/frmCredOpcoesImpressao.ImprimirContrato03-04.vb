' Builds and outputs credit-sale printouts from tables already loaded into dsTabelas: a contract
' with promissory note and a booklet of three slips per row, a contract with a booklet of one slip
' per row, and a purchase authorization. Each method reads row 0 of the store, client and contract
' tables and writes text straight into the labels of a new report object. The two contract methods
' also copy installment rows from cred_parcela into a new dsCrediarioImp table that becomes the
' report's DataSource. The optVisualizar option then chooses between preview and printing, and
' each method returns True when it reaches its end.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Compression
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the financing contract, promissory note and three-slips-per-row payment booklet, then
    ''' previews or prints it. After an error it returns False without showing or printing.
    ''' </summary>
    Public Function imprimir_contrato03() As Boolean
        ' Holds the name of the section being filled. It is updated before each block, so the
        ' error message says where the failure happened. For example, an exception while building
        ' the client address is reported with "CLIENTE", because that value is set before the
        ' client block and replaced by "TEXTO" only after it.
        Dim onde As String = "INICIO"

        ' Only the booklet slips go through ds1. Every header, contract and note field is written
        ' directly into a label's Text.
        Dim ds1 As New dsCrediarioImp
        Dim rpt1 As New rptCredContrato03
        ' On an exception the error is reported and the function returns False. The report is
        ' not shown or printed.
        Try
            Dim texto As String
            Dim wlinha As String = ""
            Dim v_conta_parcela As Integer
            Dim v_carne_linha As Integer
            Dim v_linha As Integer

            Dim wvencto1 As DateTime

            Dim wera_dois As String

            '****************************************************************************************************
            '***   C A B E Ç A L H O
            '****************************************************************************************************

            Dim rloja As DataRow = dsTabelas.Tables("loja").Rows(0)
            wlinha = "CNPJ: " & rloja("cnpj") & "   -   IE: " & rloja("ie")

            texto = ""
            wera_dois = ""
            onde = "CABEÇALHO"

            ' Every table read here is indexed at row 0, so each must hold at least one row. An
            ' empty table raises an exception that the Catch below reports with the current
            ' section name.
            rpt1.lblLoja.Text = dsTabelas.Tables("loja").Rows(0).Item("siglaloja")
            rpt1.lblDataContrato.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            rpt1.lblNumero.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            rpt1.XrPictureBox1.Image = pctLogo710x355.Image
            onde = "CLIENTE"

            '****************************************************************************************************
            '***   C L I E N T E
            '****************************************************************************************************
            Dim rCliente As DataRow = dsTabelas.Tables("clientes").Rows(0)

            rpt1.xrtCliente.Text = rCliente("nome")
            rpt1.xrtCPF.Text = rCliente("cpf")
            rpt1.xrtRG.Text = rCliente("rg_numero")
            ' Only the birth date is checked for DBNull, and when it is null the label keeps its
            ' designed text. The other client columns are used without that check.
            If Not IsDBNull(rCliente("nascimento")) Then
                rpt1.xrtNascimento.Text = Format(rCliente("nascimento"), "d")
            End If

            texto = ""
            ' Produces "type street, number[ complement] - district - city - state". For example,
            ' street "A", number "10", a blank complement, district "B", city "C" and state "D"
            ' give "type A, 10 - B - C - D". The complement and its space are added only when the
            ' trimmed complement is not blank.
            texto = Trim(rCliente("tipologradouro")) + " " + Trim(rCliente("logradouro")) + ", " + Trim(rCliente("numero"))
            If Trim(rCliente("complemento")) <> "" Then
                texto = texto & " " & Trim(rCliente("complemento"))
            End If

            texto = texto & " - " & Trim(rCliente("bairro")) & " - " & Trim(rCliente("cidade")) & " - " & Trim(rCliente("estado"))
            texto = Trim(texto)

            rpt1.xrtEndereco.Text = texto
            onde = "TEXTO"

            '****************************************************************************************************
            '***    TEXTO CONTRATO
            '****************************************************************************************************
            Dim rLoja01 As DataRow = dsTabelas.Tables("loja").Rows(0)
            ' The contract text is a template stored in the label. String.Replace substitutes
            ' every occurrence of each token and is case-sensitive, so a token that is absent or
            ' spelled differently stays as it is.
            texto = Trim(rpt1.lblTextoContrato.Text)
            wera_dois = Trim(rLoja01("razaonfe"))
            texto = texto.Replace("<RAZAOLOJA>", wera_dois)

            wera_dois = Trim(rLoja01("cidade")) & " - " & Trim(rLoja01("estado"))
            texto = texto.Replace("<CIDADEESTADO>", wera_dois)

            wera_dois = Trim(rLoja01("cnpj"))
            texto = texto.Replace("<CNPJ>", wera_dois)

            wera_dois = ""
            wera_dois = Trim(rLoja01("tipologradouro")) + " " + Trim(rLoja01("logradouro")) + ", " + Trim(rLoja01("numero"))
            If Trim(rLoja01("complemento")) <> "" Then
                wera_dois = wera_dois & " " & Trim(rLoja01("complemento"))
            End If
            wera_dois = Trim(wera_dois)
            texto = texto.Replace("<ENDERECO>", wera_dois)

            rpt1.lblTextoContrato.Text = Trim(texto)

            ' Clause 5 has its own template and receives only the city-state token.
            texto = Trim(rpt1.lblClausula05.Text)
            wera_dois = Trim(rLoja01("cidade")) & " - " & Trim(rLoja01("estado"))
            texto = texto.Replace("<CIDADEESTADO>", wera_dois)
            rpt1.lblClausula05.Text = Trim(texto)

            rpt1.lblRazaoLoja.Text = Trim(rLoja01("razaonfe"))


            '****************************************************************************************************
            '***    NOTA PROMISSÓRIA
            '****************************************************************************************************
            onde = "NOTA PROMISSÓRIA"
            Dim rNota As DataRow = dsTabelas.Tables("cred_contrato").Rows(0)
            rpt1.lblPnumero.Text = rNota("ncontrato")
            rpt1.lblPvalor.Text = "R$ " & Format(rNota("vltotal"), "n2")
            ' A fixed run of asterisks is appended after the text that Rotinas.Extenso returns for
            ' vltotal.
            rpt1.lblPextenso.Text = Rotinas.Extenso(rNota("vltotal")) + " *****************************************"

            rLoja = dsTabelas.Tables("loja").Rows(0)
            rpt1.lblPpraca.Text = Trim(rLoja("cidade"))
            rpt1.lblPrazao.Text = Trim(rLoja("razaonfe"))
            rpt1.lblPcnpj.Text = Trim(rLoja("cnpj"))

            '****************************************************************************************************
            '***    NOTA PROMISSÓRIA CLIENTE
            '****************************************************************************************************
            onde = "NOTA PROMISSÓRIA CLIENTE"
            Dim rClientes As DataRow = dsTabelas.Tables("clientes").Rows(0)
            rpt1.lblPcliente.Text = rClientes("nome")
            rpt1.lblPcpf.Text = rClientes("cpf")
            rpt1.lblPrg.Text = rClientes("rg_numero")

            texto = ""
            ' Unlike the contract address, this one stops at the complement, because district,
            ' city, state and postal code go into separate note labels.
            texto = Trim(rClientes("tipologradouro")) + " " + Trim(rClientes("logradouro")) + ", " + Trim(rClientes("numero"))
            If Trim(rClientes("complemento")) <> "" Then
                texto = texto & " " & Trim(rClientes("complemento"))
            End If
            rpt1.lblPendereco.Text = texto
            rpt1.lblPbairro.Text = Trim(rClientes("bairro"))
            rpt1.lblPcidade.Text = Trim(rClientes("cidade"))
            rpt1.lblPestado.Text = Trim(rClientes("estado"))
            rpt1.lblPcep.Text = Trim(rClientes("cep"))

            rpt1.ShowPrintMarginsWarning = False
            onde = "PARCELA"

            wvencto1 = Date.Today
            ' Takes the due date of the first row with nparcela 1 and stops at that match. If no
            ' row matches, the value stays as today.
            For v_conta_parcela = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
                Dim r4 As DataRow = dsTabelas.Tables("cred_parcela").Rows(v_conta_parcela)
                If r4("nparcela") = 1 Then
                    wvencto1 = r4("dtvencimento")
                    Exit For
                End If
                r4 = Nothing
            Next
            onde = "VALORES"

            'CALCULO DE VALORES
            With rpt1
                .xrtCompra.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
                .xrtEntrada.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
                .xrtSaldoParcial.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlsaldo"), "n2")
                .xrtJuros.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vljuros"), "n2")
                .xrtTac.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltac"), "n2")
                .xrtSaldo.Text = "R$ " & Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
                .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
                ' A codpessoa of 1 selects the cpf column, and any other value selects cnpj.
                If dsTabelas.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                    .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cpf")
                Else
                    .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cnpj")
                End If
            End With


            onde = "LOOP PARCELA CONTRATO"

            ' v_carne_linha is the slot (1, 2 or 3) that the next installment fills in the current
            ' carne03 row. Rows with nparcela 0 are skipped and do not advance the slot. For
            ' example, seven numbered installments give three rows: 1-2-3, 4-5-6 and 7, and the
            ' last row's second and third slots stay empty.
            v_carne_linha = 1
            For v_conta_parcela = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
                Dim r4 As DataRow = dsTabelas.Tables("cred_parcela").Rows(v_conta_parcela)
                If r4("nparcela") <> 0 Then
                    If v_carne_linha = 1 Then
                        ds1.Tables("carne03").Rows.Add()
                        ' v_linha keeps the index of the row just added, so slots 2 and 3 write
                        ' into that same row until the slot wraps back to 1.
                        v_linha = ds1.Tables("carne03").Rows.Count - 1

                        ds1.Tables("carne03").Rows(v_linha).Item("descrparcela1") = r4("descrparcela")
                        ds1.Tables("carne03").Rows(v_linha).Item("vencimento1") = Format(r4("dtvencimento"), "d")
                        ds1.Tables("carne03").Rows(v_linha).Item("valor1") = "R$ " & Format(r4("valor"), "n2")
                        v_carne_linha = v_carne_linha + 1
                    Else
                        If v_carne_linha = 2 Then
                            ds1.Tables("carne03").Rows(v_linha).Item("descrparcela2") = r4("descrparcela")
                            ds1.Tables("carne03").Rows(v_linha).Item("vencimento2") = Format(r4("dtvencimento"), "d")
                            ds1.Tables("carne03").Rows(v_linha).Item("valor2") = "R$ " & Format(r4("valor"), "n2")
                            v_carne_linha = v_carne_linha + 1
                        Else
                            ds1.Tables("carne03").Rows(v_linha).Item("descrparcela3") = r4("descrparcela")
                            ds1.Tables("carne03").Rows(v_linha).Item("vencimento3") = Format(r4("dtvencimento"), "d")
                            ds1.Tables("carne03").Rows(v_linha).Item("valor3") = "R$ " & Format(r4("valor"), "n2")
                            v_carne_linha = 1
                        End If
                    End If
                End If
                r4 = Nothing
            Next

        Catch ex As Exception
            ' Err.Description carries the exception message, and the section name is appended to
            ' it.
            Rotinas.erro_comum(Err.Description & " - " & onde)
            Return False
        End Try

        ' Binding and output come after the Try block, so an exception from ShowPreview or Print
        ' is not caught by this handler.
        rpt1.DataSource = ds1
        ' When EditValue is True the report opens in a preview window, and any other value sends
        ' it to Print.
        If optVisualizar.EditValue = True Then
            rpt1.ShowPreview()
        Else
            rpt1.Print()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Fills the contract report with one slip per installment. It has no exception handler, so an
    ''' empty table or a bad value propagates to the caller.
    ''' </summary>
    Public Function imprimir_contrato04() As Boolean

        '****************************************************************************************************
        '***   C A B E Ç A L H O
        '****************************************************************************************************

        Dim linha1 As String = ""
        Dim linha2 As String = ""

        Dim rloja As DataRow = dsTabelas.Tables("loja").Rows(0)
        linha1 = "CNPJ: " & rloja("cnpj") & " - IE: " & rloja("ie")
        linha2 = "Fone: " & rloja("fone")
        rloja = Nothing


        Dim ds1 As New dsCrediarioImp
        Dim rpt1 As New rptCredContrato04
        rpt1.ShowPrintMarginsWarning = False

        With rpt1
            .lblLoja1.Text = LabelControl1.Text
            .lblLoja11.Text = LabelControl1.Text
            .lblLoja2.Text = LabelControl2.Text
            .lblLoja3.Text = LabelControl4.Text
            .lblLoja4.Text = linha2
            .lblLoja5.Text = linha1
            .XrPictureBox1.Image = pctLogo710x355.Image
            .txtTextoJurosMulta.Text = retorna_string_multa_juros()

        End With


        ' Here the first-installment due date is shown in lblVence1. If no row has nparcela 1,
        ' today's date is printed.
        Dim wvencto1 As Date = Date.Today
        For v_conta_parcela As Integer = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            Dim r4 As DataRow = dsTabelas.Tables("cred_parcela").Rows(v_conta_parcela)
            If r4("nparcela") = 1 Then
                wvencto1 = r4("dtvencimento")
                Exit For
            End If
            r4 = Nothing
        Next

        With rpt1
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblSaldo.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vltotal"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            ' The installment value is what Rotinas.find_dataset_dec returns for cred_parcela with
            ' key column nparcela, value column valor and key 1.
            .lblValorParcelas.Text = Format(Rotinas.find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblVence1.Text = Format(wvencto1, "d")
            .lblDataCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("dtemissao"), "d")
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            If dsTabelas.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cpf")
            Else
                .lblCPF.Text = dsTabelas.Tables("clientes").Rows(0).Item("cnpj")
            End If
        End With

        Dim v_carne_linha As Integer
        ' Each installment with nparcela other than 0 becomes its own carne01 row. For example,
        ' seven numbered installments plus one row with nparcela 0 give seven rows.
        For v_conta_parcela As Integer = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            Dim r4 As DataRow = dsTabelas.Tables("cred_parcela").Rows(v_conta_parcela)
            If r4("nparcela") <> 0 Then
                ds1.Tables("carne01").Rows.Add()
                v_carne_linha = ds1.Tables("carne01").Rows.Count - 1
                ds1.Tables("carne01").Rows(v_carne_linha).Item("descrparcela") = r4("descrparcela")
                ds1.Tables("carne01").Rows(v_carne_linha).Item("vencimento") = Format(r4("dtvencimento"), "d")
                ds1.Tables("carne01").Rows(v_carne_linha).Item("valor") = "R$ " & Format(r4("valor"), "n2")
            End If
            r4 = Nothing
        Next

        rpt1.DataSource = ds1

        If optVisualizar.EditValue = True Then
            rpt1.ShowPreview()
        Else
            ' Printing runs twice, so two copies are printed, while the preview branch shows a
            ' single document.
            rpt1.Print()
            rpt1.Print()
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills the purchase authorization directly through labels, with no DataSource. It needs a row
    ''' in cred_planos and datahoje as well as in the shared tables, and it has no exception
    ''' handler.
    ''' </summary>
    Public Function imprimir_autorizacao01() As Boolean

        Dim rpt1 As New rptCredAutorizacaoCompra01
        With rpt1
            .lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
            .lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
            .lblPlano.Text = dsTabelas.Tables("cred_planos").Rows(0).Item("descricao")
            .lblCompra.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlcompra"), "n2")
            .lblEntrada.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("vlentrada"), "n2")
            .lblParcelas.Text = Format(dsTabelas.Tables("cred_contrato").Rows(0).Item("qtdparcelas"), "n0")
            .lblValorParcelas.Text = Format(Rotinas.find_dataset_dec(dsTabelas.Tables("cred_parcela"), "nparcela", "valor", 1), "n2")
            .lblLoja.Text = dsTabelas.Tables("loja").Rows(0).Item("fantasia")
            .lblUsuario.Text = VariaveisPublicas.stUsuario.descricao
            ' The value from datahoje is assigned as it is, without the "d" formatting used for
            ' the other dates.
            .lblData.Text = dsTabelas.Tables("datahoje").Rows(0).Item("hoje")
            ' The barcode encodes the same contract number that is shown in lblContrato.
            .XrBarCode1.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")
        End With

        If optVisualizar.EditValue = True Then
            rpt1.ShowPreview()
        Else
            rpt1.Print()
        End If

        Return True
    End Function
End Class
