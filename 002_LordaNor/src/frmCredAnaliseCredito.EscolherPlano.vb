' Handles the plan-selection step of the credit analysis form. Choosing a row in either plan grid
' reads that plan, then checks the financed total and the installment against the limits in the
' parameters table. It then checks that each mandatory document type has a digitized record, and
' stops at the first failure. If both pass, it rebuilds tbContratoAux and tbParcelaAux and opens
' the confirmation dialog. The two handlers differ in one way: the first adds a paid entry
' installment 0, while the second has no entry and shifts due dates by the plan's coefficient.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a contract with an entry payment from the plan selected in GridView3, reading plans
    ''' from cred_planosc.
    ''' </summary>
    Private Sub cmdEscolherC_Click(sender As Object, e As EventArgs) Handles cmdEscolherC.Click

        ' If the grid row check fails, the handler leaves before any shared state changes.
        If Not linha_valida(GridView3) Then
            Exit Sub
        End If

        Dim wn_vltotal As Single = 0
        Dim wn_vlparcela As Single = 0
        Dim wn_vlentrada As Single = 0
        Dim wn_qtdparcelas As Integer = 0
        Dim wn_nparcela As Integer
        Dim ch As DataRow
        ch = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        ' The amount checked against the limits is the sum of the installments, not the purchase
        ' value. For example, 10 installments of 55.50 give 555.00.
        wn_vltotal = ch("qtdparcelas") * ch("vlparcelas")
        wn_vlparcela = ch("vlparcelas")
        wn_vlentrada = ch("vlentrada")
        wn_qtdparcelas = ch("qtdparcelas")
        ' The chosen plan's code and description are stored here, before validation runs, so they
        ' stay set even when a later check rejects the plan.
        stCrediario.codplanoescolhido = ch("codigo")
        stCrediario.descrplanoescolhido = ch("descricao")
        ch = Nothing

        ' Passing True makes each failed limit show its message to the user.
        If Not consiste_valores_maximos_minimos(wn_vltotal, wn_vlparcela, True) Then
            Exit Sub
        End If

        ' Consiste documentos obrigatórios para Crediário
        If Not consiste_documentos_obrigatorios() Then
            Exit Sub
        End If

        Dim wc_hrvenda As String
        ' Each part of the current time goes through strzeron with width 2 and the parts are
        ' joined by colons. The same string serves as the contract emission time and as the
        ' entry's payment time.
        wc_hrvenda = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
        ' Clearing and then adding leaves exactly one row, so index 0 below is the contract.
        tbContratoAux.Rows.Clear()
        tbContratoAux.Rows.Add()

        ' The same grid row is read again to fill in the contract's financial fields.
        ch = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        tbContratoAux.Rows(0)("codcli") = stCliente.codigo
        tbContratoAux.Rows(0)("codloja") = cmbLoja.EditValue
        tbContratoAux.Rows(0)("codplano") = stCrediario.codplanoescolhido
        tbContratoAux.Rows(0)("codstatus") = 1
        tbContratoAux.Rows(0)("codusuario") = stUsuario.codigo
        tbContratoAux.Rows(0)("dtemissao") = wd_datadehoje
        tbContratoAux.Rows(0)("hremissao") = wc_hrvenda
        tbContratoAux.Rows(0)("qtdparcelas") = wn_qtdparcelas
        tbContratoAux.Rows(0)("vlcompra") = vlcomprac.Value
        tbContratoAux.Rows(0)("vlentrada") = ch("vlentrada")
        ' The balance is the purchase value minus the plan's entry. For example, 1000.00 − 100.00
        ' = 900.00.
        tbContratoAux.Rows(0)("vlsaldo") = vlcomprac.Value - ch("vlentrada")
        tbContratoAux.Rows(0)("vltac") = ch("vtac")
        tbContratoAux.Rows(0)("vljuros") = ch("vljuros")
        tbContratoAux.Rows(0)("vltotal") = ch("qtdparcelas") * ch("vlparcelas")
        tbContratoAux.Rows(0)("tipoacordo") = 0
        ch = Nothing
        ' AcceptChanges marks the new row Unchanged, so RowState no longer shows it as Added.
        tbContratoAux.AcceptChanges()

        tbParcelaAux.Rows.Clear()

        ' ** Parcela 0
        tbParcelaAux.Rows.Add()
        Dim ck As DataRow
        ck = tbParcelaAux.Rows(0)
        ck("tipoentrada") = 1
        ck("nparcela") = 0
        ck("descrparcela") = "ENTRADA"
        ck("valor") = wn_vlentrada
        ck("dtvencimento") = wd_datadehoje
        ck("dtpagamento") = wd_datadehoje
        ck("hrpagamento") = wc_hrvenda
        ck("vlmulta") = 0
        ck("vljuros") = 0
        ck("vldesconto") = 0
        ck("vlpago") = wn_vlentrada
        ck("codlojapagto") = cmbLoja.EditValue
        ck("liberamulta") = 0
        ck("liberajuros") = 0
        ck("codstatus") = 2
        ck("ndoc") = ""
        ck = Nothing

        ' One row is added per plan installment, numbered from 1. A plan with zero installments
        ' leaves only the entry row.
        For wn_nparcela = 1 To wn_qtdparcelas
            tbParcelaAux.Rows.Add()
            ck = tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1)
            ck("tipoentrada") = 0
            ck("nparcela") = wn_nparcela
            ck("descrparcela") = wn_nparcela & "/" & wn_qtdparcelas
            ck("valor") = wn_vlparcela
            ' Installment n falls due n months after today. AddMonths clamps to the month's last
            ' day, so an emission on 31 January gives 28 or 29 February for installment 1.
            ck("dtvencimento") = wd_datadehoje.AddMonths(wn_nparcela)
            ' Unpaid installments carry DBNull for payment date, time and store. Their status is
            ' 1, unlike the entry's 2.
            ck("dtpagamento") = System.DBNull.Value
            ck("hrpagamento") = System.DBNull.Value
            ck("vlmulta") = 0
            ck("vljuros") = 0
            ck("vldesconto") = 0
            ck("vlpago") = 0
            ck("codlojapagto") = System.DBNull.Value
            ck("liberamulta") = 0
            ck("liberajuros") = 0
            ck("codstatus") = 1
            ck("ndoc") = ""
            ck = Nothing
        Next
        tbParcelaAux.AcceptChanges()

        ' The flag is reset before the dialog so an earlier confirmation cannot close this form.
        ' The dialog is expected to set it.
        stCrediario.confirma = False
        stCrediario.tipoacordo = 0

        ' The dialog is modal. This form is disposed only if confirma is True when the dialog
        ' returns.
        frmCredEfetivarContrato.ShowDialog()
        If stCrediario.confirma Then
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Same flow as the GridView3 handler, but for plans from cred_planoss that have no entry
    ''' payment.
    ''' </summary>
    Private Sub cmdEscolherS_Click(sender As Object, e As EventArgs) Handles cmdEscolherS.Click

        If Not linha_valida(GridView4) Then
            Exit Sub
        End If

        Dim wn_vltotal As Single = 0
        Dim wn_vlparcela As Single = 0
        Dim wn_vlentrada As Single = 0
        Dim wn_qtdparcelas As Integer = 0
        Dim wn_coefprimeiraparcela As Integer = 0
        Dim wn_nparcela As Integer
        Dim ch As DataRow
        ch = DsCrediario.cred_planoss.Rows(wn_linhadev(GridView4))
        wn_vltotal = ch("qtdparcelas") * ch("vlparcelas")
        wn_vlparcela = ch("vlparcelas")
        ' These plans have no down payment, so the entry stays zero throughout.
        wn_vlentrada = 0
        wn_qtdparcelas = ch("qtdparcelas")
        ' This coefficient is a whole number of extra months added before every due date.
        wn_coefprimeiraparcela = ch("coefprimeiraparcela")
        stCrediario.codplanoescolhido = ch("codigo")
        stCrediario.descrplanoescolhido = ch("descricao")
        ch = Nothing

        If Not consiste_valores_maximos_minimos(wn_vltotal, wn_vlparcela, True) Then
            Exit Sub
        End If

        ' Consiste documentos obrigatórios para Crediário
        If Not consiste_documentos_obrigatorios() Then
            Exit Sub
        End If

        Dim wc_hrvenda As String
        wc_hrvenda = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
        tbContratoAux.Rows.Clear()
        tbContratoAux.Rows.Add()

        ch = DsCrediario.cred_planoss.Rows(wn_linhadev(GridView4))
        tbContratoAux.Rows(0)("codcli") = stCliente.codigo
        tbContratoAux.Rows(0)("codloja") = cmbLoja.EditValue
        tbContratoAux.Rows(0)("codplano") = stCrediario.codplanoescolhido
        tbContratoAux.Rows(0)("codstatus") = 1
        tbContratoAux.Rows(0)("codusuario") = stUsuario.codigo
        tbContratoAux.Rows(0)("dtemissao") = wd_datadehoje
        tbContratoAux.Rows(0)("hremissao") = wc_hrvenda
        tbContratoAux.Rows(0)("qtdparcelas") = wn_qtdparcelas
        tbContratoAux.Rows(0)("vlcompra") = vlcompras.Value
        tbContratoAux.Rows(0)("vlentrada") = 0
        ' With no entry, the whole purchase value is the balance.
        tbContratoAux.Rows(0)("vlsaldo") = vlcompras.Value
        tbContratoAux.Rows(0)("vltac") = ch("vtac")
        tbContratoAux.Rows(0)("vljuros") = ch("vljuros")
        tbContratoAux.Rows(0)("vltotal") = ch("qtdparcelas") * ch("vlparcelas")
        tbContratoAux.Rows(0)("tipoacordo") = 0
        ch = Nothing
        tbContratoAux.AcceptChanges()

        ' Unlike the first handler, no installment 0 row is created, so the table holds only
        ' numbered installments.
        tbParcelaAux.Rows.Clear()

        For wn_nparcela = 1 To wn_qtdparcelas
            tbParcelaAux.Rows.Add()
            Dim ck As DataRow
            ck = tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1)
            ck("tipoentrada") = 0
            ck("nparcela") = wn_nparcela
            ck("descrparcela") = wn_nparcela & "/" & wn_qtdparcelas
            ck("valor") = wn_vlparcela
            ' The due offset is n plus the coefficient. With a coefficient of 1, installment 1
            ' falls due in two months. A coefficient of 0 gives the same schedule as the first
            ' handler.
            ck("dtvencimento") = wd_datadehoje.AddMonths(wn_nparcela + wn_coefprimeiraparcela)
            ck("dtpagamento") = System.DBNull.Value
            ck("hrpagamento") = System.DBNull.Value
            ck("vlmulta") = 0
            ck("vljuros") = 0
            ck("vldesconto") = 0
            ck("vlpago") = 0
            ck("codlojapagto") = System.DBNull.Value
            ck("liberamulta") = 0
            ck("liberajuros") = 0
            ck("codstatus") = 1
            ck("ndoc") = ""
            ck = Nothing
        Next
        tbParcelaAux.AcceptChanges()

        stCrediario.confirma = False
        stCrediario.tipoacordo = 0

        frmCredEfetivarContrato.ShowDialog()
        If stCrediario.confirma Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Compares a financed total and an installment value against the first row of cred_parametros,
    ''' which must exist. The checks run in order: max total, max installment, min total, min
    ''' installment. The first breach returns False and optionally shows a message. The comparisons
    ''' are strict, so a value equal to a limit passes. For example, with maxvalor 5000, a total of
    ''' 6000 fails on the first check.
    ''' </summary>
    Function consiste_valores_maximos_minimos(wn_valor As Single, wn_parcela As Single, wl_exibirmensagem As Boolean) As Boolean

        Dim maxvalor As Single = dsTabelas.Tables("cred_parametros").Rows(0)("maxvalor")
        Dim maxparcela As Single = dsTabelas.Tables("cred_parametros").Rows(0)("maxparcela")
        Dim minvalor As Single = dsTabelas.Tables("cred_parametros").Rows(0)("minvalor")
        Dim minparcela As Single = dsTabelas.Tables("cred_parametros").Rows(0)("minparcela")

        If wn_valor > maxvalor Then
            If wl_exibirmensagem Then
                mensagem("Atenção!", "Valor financiado não pode ser maior que R$ " & Format(maxvalor, "n2") & ".")
            End If
            consiste_valores_maximos_minimos = False
            Exit Function
        End If

        If wn_parcela > maxparcela Then
            If wl_exibirmensagem Then
                mensagem("Atenção!", "Valor da parcela mensal não pode ser maior que R$ " & Format(maxparcela, "n2") & ".")
            End If
            consiste_valores_maximos_minimos = False
            Exit Function
        End If

        If wn_valor < minvalor Then
            If wl_exibirmensagem Then
                mensagem("Atenção!", "Valor financiado não pode ser menor que R$ " & Format(minvalor, "n2") & ".")
            End If
            consiste_valores_maximos_minimos = False
            Exit Function
        End If

        If wn_parcela < minparcela Then
            If wl_exibirmensagem Then
                mensagem("Atenção!", "Valor da parcela mensal não pode ser menor que R$ " & Format(minparcela, "n2") & ".")
            End If
            consiste_valores_maximos_minimos = False
            Exit Function
        End If

        consiste_valores_maximos_minimos = True

    End Function

    ''' <summary>
    ''' Returns True when every document type flagged obrigatorio has at least one row in
    ''' digital_crediario with a matching cod_tipodoc. Otherwise it lists the missing ones to the
    ''' user and returns False.
    ''' </summary>
    Function consiste_documentos_obrigatorios() As Boolean

        ' Monta tabela para documentos pendentes
        Dim tbdocfalta As DataTable
        tbdocfalta = New DataTable("docfalta")
        tbdocfalta.Columns.Add("descricao", GetType(String))


        Dim i, x As Integer
        Dim wl_localizou As Boolean
        ' For each mandatory type, the digitized rows are scanned linearly and the scan stops at
        ' the first match. A type with no match adds its description to tbdocfalta.
        For i = 0 To dsTabelas.Tables("digital_tipodoc").Rows.Count - 1
            Dim ck As DataRow
            ck = dsTabelas.Tables("digital_tipodoc").Rows(i)
            If ck("obrigatorio") = True Then
                wl_localizou = False
                For x = 0 To dsTabelas.Tables("digital_crediario").Rows.Count - 1
                    If ck("codigo") = dsTabelas.Tables("digital_crediario").Rows(x)("cod_tipodoc") Then
                        wl_localizou = True
                        Exit For
                    End If
                Next
                If Not wl_localizou Then
                    tbdocfalta.Rows.Add()
                    tbdocfalta.Rows(tbdocfalta.Rows.Count - 1)("descricao") = ck("descricao")
                End If
            End If
            ck = Nothing
        Next

        ' An empty document-type table, or one with no mandatory types, skips this block and
        ' passes.
        If tbdocfalta.Rows.Count <> 0 Then
            Dim wc_docs As String
            wc_docs = ""
            For i = 0 To tbdocfalta.Rows.Count - 1
                Dim ck As DataRow
                ck = tbdocfalta.Rows(i)
                ' Descriptions are joined with line breaks, with no leading separator before the
                ' first one.
                If wc_docs = "" Then
                    wc_docs = ck("descricao")
                Else
                    wc_docs = wc_docs & vbCrLf & ck("descricao")
                End If
                ck = Nothing
            Next

            Dim wc_msg As String
            ' The heading switches between singular and plural wording based on how many documents
            ' are missing.
            If tbdocfalta.Rows.Count = 1 Then
                wc_msg = "Documento abaixo obrigatório para Crediário:"
            Else
                wc_msg = "Documentos abaixo obrigatórios para Crediário:"
            End If
            wc_msg = wc_msg & vbCrLf & wc_docs

            mensagem("Atenção!", wc_msg)
            consiste_documentos_obrigatorios = False
            Exit Function
        End If

        consiste_documentos_obrigatorios = True

    End Function

    ''' <summary>
    ''' Opens the detail dialog for the analysis row selected in GridView2.
    ''' </summary>
    Private Sub fraAnalise_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraAnalise.CustomButtonClick

        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        Dim linha As DataRow
        linha = dsTabelas.Tables("cred_analise").Rows(wn_linhadev(GridView2))

        ' A restricao value of 0 means there are no details to show, so the user is told and the
        ' dialog is not opened.
        If linha("restricao") = 0 Then
            mensagem("Atenção!", "Esta análise não possui informações detalhadas.")
            Exit Sub
        End If

        ' The detail dialog receives this value through the shared stCrediario state, so it must
        ' be set before ShowDialog.
        stCrediario.acsp_restricao = linha("acsp_restricao")

        frmCredAnaliseACSP_Detalhe.ShowDialog()

        linha = Nothing

    End Sub

    ''' <summary>
    ''' Closes the form without building a contract.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also closes the form; no data is built or changed.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.Dispose()
    End Sub
End Class
