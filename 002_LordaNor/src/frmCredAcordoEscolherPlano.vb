''' <summary>
''' Form for choosing a payment plan for a credit agreement, with plans that take an entry payment
''' and plans that do not. On load it reads frmCredAcordo.dsTabelas and copies each row of
''' "cred_planosacordo" into cred_planosc or cred_planoss by its "tementrada" flag.
''' calcular_parcelamento then fills in the entry, interest and installment values from the totals
''' in stCrediario. Choosing a plan builds one contract row in tbContratoAux and its installments in
''' tbParcelaAux, then opens frmCredEfetivarContrato; the form disposes itself only when that dialog
''' sets stCrediario.confirma. The selected plan can also be described in stCredChamado and passed
''' to frmChamadoIncluir.
''' </summary>
Public Class frmCredAcordoEscolherPlano
    ''' <summary>
    ''' Replaced on load by the first row of the "datahoje" table with the time removed. It serves
    ''' as the emission date, as the payment date of the entry, and as the base for every due date.
    ''' </summary>
    Private wd_datadehoje As Date = Today
    ''' <summary>
    ''' Only reset to False on load within this form.
    ''' </summary>
    Public wl_controlecheque As Boolean
    ''' <summary>
    ''' Win32 window-class style that disables the close box. The form can then only be left through
    ''' SimpleButton4 or a confirmed contract.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' The flag is OR-ed into the class style the base form reports, so the window is created
    ''' without a working close button.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' The choose buttons are disabled before the plans are loaded and re-enabled by
    ''' calcular_parcelamento, so a plan without computed values cannot be picked. A user tied to a
    ''' store (cod_loja not 0) has the store locked. Otherwise the agreement's store is proposed and
    ''' can be changed.
    ''' </summary>
    Private Sub frmCredAcordoEscolherPlano_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        wl_controlecheque = False
        LojaBindingSource.DataSource = frmCredAcordo.dsTabelas.Tables("loja")
        ' Rows(0) assumes the "datahoje" table has at least one row.
        wd_datadehoje = CDate(frmCredAcordo.dsTabelas.Tables("datahoje").Rows(0)("hoje"))
        wd_datadehoje = data_sem_hora(wd_datadehoje)
        lblValorTotal.Text = "R$ " & Format(stCrediario.valortotalacordo, "n2")
        lblValorTotalaVista.Text = "R$ " & Format(stCrediario.valortotalacordoavista, "n2")
        cmdEscolherC.Enabled = False
        cmdEscolherS.Enabled = False
        exibir_planos_disponiveis()
        If stUsuario.cod_loja <> 0 Then
            cmbLoja.EditValue = stUsuario.cod_loja
            cmbLoja.Enabled = False
        Else
            cmbLoja.EditValue = stCrediario.lojaacordo
            cmbLoja.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Clears both plan tables, then makes two passes over the same source table. The first pass
    ''' copies plans flagged "S" into cred_planosc and the second copies all other plans into
    ''' cred_planoss. Source order is kept within each table. Always returns True.
    ''' </summary>
    Function exibir_planos_disponiveis() As Boolean
        Dim wrow As DataRow
        Dim x As Integer
        Dim wrrc As DataRow
        DsCrediario.cred_planosc.Rows.Clear()
        DsCrediario.cred_planoss.Rows.Clear()
        For x = 0 To frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows.Count - 1
            If frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("tementrada") = "S" Then
                DsCrediario.cred_planosc.Rows.Add()
                wrrc = DsCrediario.cred_planosc.Rows(DsCrediario.cred_planosc.Rows.Count - 1)
                wrrc("codigo") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("codigo")
                wrrc("descricao") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("descricao")
                wrrc("qtdparcelas") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("qtdparcelas")
                ' Zero placeholders; the calcular_parcelamento call at the end overwrites them.
                wrrc("vlentrada") = 0
                wrrc("vlparcelas") = 0
                ' "pentrada" holds a percentage of the agreement total, not an amount;
                ' calcular_parcelamento divides it by 100.
                wrrc("pentrada") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("vlentrada1")
                ' The fee in "vltac1" is added to the financed amount only when "usartac1" is "S";
                ' otherwise it is 0 and drops out of the sum.
                If frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("usartac1") = "S" Then
                    wrrc("vtac") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("vltac1")
                Else
                    wrrc("vtac") = 0
                End If
                wrrc("juros") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("jurosnovo")
                wrrc("liberado") = True
                wrrc = Nothing
            End If
        Next x
        For x = 0 To frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows.Count - 1
            If frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("tementrada") <> "S" Then
                DsCrediario.cred_planoss.Rows.Add()
                wrow = DsCrediario.cred_planoss.Rows(DsCrediario.cred_planoss.Rows.Count - 1)
                wrow("codigo") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("codigo")
                wrow("descricao") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("descricao")
                wrow("qtdparcelas") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("qtdparcelas")
                wrow("vlparcelas") = 0
                If frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("usartac1") = "S" Then
                    wrow("vtac") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("vltac1")
                Else
                    wrow("vtac") = 0
                End If
                wrow("juros") = frmCredAcordo.dsTabelas.Tables("cred_planosacordo").Rows(x)("jurosnovo")
                wrow("liberado") = True
                wrow = Nothing
            End If
        Next x
        ' Mode 0 with row -1 recomputes every row of both tables from the percentage-based
        ' entries.
        calcular_parcelamento(False, 0, -1, 0)
        Return True
    End Function
    ''' <summary>
    ''' wl_manterentrada True uses wn_valorentrada as the entry instead of the percentage. wn_linha
    ''' -1 means every row of cred_planosc, otherwise only that row. wn_qualplanocalcular 0 does
    ''' both tables, 1 only cred_planosc, 2 only cred_planoss. wn_linha and the entry flag affect
    ''' only cred_planosc; cred_planoss is always fully recomputed.
    ''' </summary>
    Function calcular_parcelamento(ByVal wl_manterentrada As Boolean, ByVal wn_valorentrada As Single, ByVal wn_linha As Integer, ByVal wn_qualplanocalcular As Integer) As Boolean
        Dim i As Integer
        Dim wrowp As DataRow
        Dim wn_vlentrada As Single
        Dim wn_vlparc As Single
        Dim wn_vljuros As Single
        Dim wn_parcelas As Single
        Dim ii As Integer
        Dim jj As Integer
        ii = 0
        jj = DsCrediario.cred_planosc.Rows.Count - 1
        If wn_linha <> -1 Then
            ii = wn_linha
            jj = wn_linha
        End If
        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 1 Then
            For i = ii To jj
                wrowp = DsCrediario.cred_planosc.Rows(i)
                If wl_manterentrada = False Then
                    ' A plan with 0 installments is a single payment. It is based on
                    ' valortotalacordoavista, and every other plan on valortotalacordo.
                    If wrowp("qtdparcelas") = 0 Then
                        wn_vlentrada = Math.Round((stCrediario.valortotalacordoavista * wrowp("pentrada")) / 100, 2)
                    Else
                        wn_vlentrada = Math.Round((stCrediario.valortotalacordo * wrowp("pentrada")) / 100, 2)
                    End If
                    wrowp("vlentrada") = wn_vlentrada
                Else
                    wn_vlentrada = wn_valorentrada
                    wrowp("vlentrada") = wn_valorentrada
                End If
                If wrowp("qtdparcelas") = 0 Then
                    wn_parcelas = stCrediario.valortotalacordoavista - wn_vlentrada
                Else
                    wn_parcelas = stCrediario.valortotalacordo - wn_vlentrada
                End If
                ' Worked case: total 1000, pentrada 20 gives entry 200 and balance 800. Juros 5
                ' adds 40 and vtac 10 brings it to 850. With 4 installments each is 212.5.
                ' Interest applies to the balance after the entry, not to the full total.
                wn_vljuros = (wn_parcelas * wrowp("juros")) / 100
                wn_parcelas = wn_parcelas + wn_vljuros + wrowp("vtac")
                wn_parcelas = Math.Round(wn_parcelas, 2)
                ' With 0 installments the balance plus interest is not stored as an installment,
                ' so vlparcelas stays 0 and the whole deal rests on the entry.
                If wrowp("qtdparcelas") = 0 Then
                    wn_vlparc = 0
                Else
                    ' The installment value is stored unrounded. Later, qtdparcelas times
                    ' vlparcelas gives the contract total.
                    wn_vlparc = wn_parcelas / wrowp("qtdparcelas")
                End If
                wrowp("vljuros") = Math.Round(wn_vljuros, 2)
                wrowp("vlparcelas") = wn_vlparc
                wrowp = Nothing
            Next i
            ' Enabled only after the values exist; the form starts with this button disabled.
            cmdEscolherC.Enabled = True
        End If

        If wn_qualplanocalcular = 0 Or wn_qualplanocalcular = 2 Then
            ' Without an entry the whole valortotalacordo is financed. Example: 1000 with juros 5
            ' and vtac 10 gives 1060; over 10 installments each is 106.
            For i = 0 To DsCrediario.cred_planoss.Rows.Count - 1
                wrowp = DsCrediario.cred_planoss.Rows(i)
                wn_parcelas = stCrediario.valortotalacordo
                wn_vljuros = (wn_parcelas * wrowp("juros")) / 100
                wn_parcelas = wn_parcelas + wn_vljuros + wrowp("vtac")
                wn_parcelas = Math.Round(wn_parcelas, 2)
                If wrowp("qtdparcelas") = 0 Then
                    wn_vlparc = 0
                Else
                    wn_vlparc = wn_parcelas / wrowp("qtdparcelas")
                End If
                wrowp("vljuros") = Math.Round(wn_vljuros, 2)
                wrowp("vlparcelas") = wn_vlparc
                wrowp = Nothing
            Next i
            cmdEscolherS.Enabled = True
        End If
        Return True
    End Function
    ''' <summary>
    ''' Restores the percentage-based entries for every plan with an entry, dropping any entry typed
    ''' through SimpleButton3.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        calcular_parcelamento(False, 0, -1, 1)
    End Sub
    ''' <summary>
    ''' Recomputes only the plans without an entry.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        calcular_parcelamento(False, 0, -1, 2)
    End Sub
    ''' <summary>
    ''' Lets the operator type a different entry for the selected plan. The current entry is passed
    ''' to frmCredPegaEntrada through stCrediario.pegaentrada, and that dialog reports acceptance
    ''' through confirmaentrada. The typed value is checked against the plan's minimum, and then
    ''' only that row is recomputed with the entry kept.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Dim wrowp As DataRow
        Dim wn_vlentrada As Single
        If linha_valida(GridView3) = False Then Exit Sub
        wrowp = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        stCrediario.pegaentrada = wrowp("vlentrada")
        stCrediario.confirmaentrada = False
        wrowp = Nothing
        frmCredPegaEntrada.ShowDialog()
        If stCrediario.confirmaentrada = False Then
            Exit Sub
        End If
        wn_vlentrada = 0
        ' The minimum is recomputed from the percentage rather than read from the row, because the
        ' row may already hold a typed entry.
        If DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))("qtdparcelas") = 0 Then
            wn_vlentrada = Math.Round((stCrediario.valortotalacordoavista * DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))("pentrada")) / 100, 2)
        Else
            wn_vlentrada = Math.Round((stCrediario.valortotalacordo * DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))("pentrada")) / 100, 2)
        End If
        wn_vlentrada = Math.Round(wn_vlentrada, 2)
        ' One unit of tolerance: with a minimum of 200.00, 199.50 is accepted but 198.99 is
        ' rejected.
        If stCrediario.pegaentrada < wn_vlentrada - 1 Then
            mensagem("Atenção!", "Entrada deve ser de pelo menos R$ " & Format(wn_vlentrada, "n2") & " para este plano.")
            Exit Sub
        End If
        calcular_parcelamento(True, stCrediario.pegaentrada, wn_linhadev(GridView3), 1)
    End Sub
    ''' <summary>
    ''' Turns the selected plan with an entry into a pending contract (codstatus 1) and its
    ''' installments. frmCredEfetivarContrato is expected to read both. The contract saldo is the
    ''' base less the entry.
    ''' </summary>
    Private Sub cmdEscolherC_Click(sender As System.Object, e As System.EventArgs) Handles cmdEscolherC.Click
        Dim wn_totparc As Single = 0
        Dim wn_vlparc As Single = 0
        Dim wn_entrada As Single = 0
        Dim wn_qtdparc As Integer = 0
        Dim wrowp As DataRow
        Dim wn_baseparcelamento As Single
        Dim wstrdatahora As String
        Dim x As Integer
        If linha_valida(GridView3) = False Then Exit Sub
        wrowp = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        wn_totparc = wrowp("qtdparcelas") * wrowp("vlparcelas")
        wn_vlparc = wrowp("vlparcelas")
        wn_qtdparc = wrowp("qtdparcelas")
        wn_entrada = wrowp("vlentrada")
        stCrediario.codplanoescolhido = wrowp("codigo")
        stCrediario.descrplanoescolhido = wrowp("descricao")
        wrowp = Nothing
        ' The purchase value follows the same rule as the calculation: the single-payment total
        ' when there are no installments.
        If wn_qtdparc = 0 Then
            wn_baseparcelamento = stCrediario.valortotalacordoavista
        Else
            wn_baseparcelamento = stCrediario.valortotalacordo
        End If
        ' Captured once so the contract and the entry payment carry the same time.
        wstrdatahora = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
        ' Cleared before adding, so the table always holds exactly this one contract row.
        tbContratoAux.Rows.Clear()
        tbContratoAux.Rows.Add()
        wrowp = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        tbContratoAux.Rows(0)("codcli") = stCliente.codigo
        tbContratoAux.Rows(0)("codloja") = cmbLoja.EditValue
        tbContratoAux.Rows(0)("codplano") = stCrediario.codplanoescolhido
        tbContratoAux.Rows(0)("codstatus") = 1
        tbContratoAux.Rows(0)("codusuario") = stUsuario.codigo
        tbContratoAux.Rows(0)("dtemissao") = wd_datadehoje
        tbContratoAux.Rows(0)("hremissao") = wstrdatahora
        tbContratoAux.Rows(0)("qtdparcelas") = wn_qtdparc
        tbContratoAux.Rows(0)("vlcompra") = wn_baseparcelamento
        tbContratoAux.Rows(0)("vlentrada") = wrowp("vlentrada")
        tbContratoAux.Rows(0)("vlsaldo") = wn_baseparcelamento - wrowp("vlentrada")
        tbContratoAux.Rows(0)("vltac") = wrowp("vtac")
        tbContratoAux.Rows(0)("vljuros") = wrowp("vljuros")
        tbContratoAux.Rows(0)("vltotal") = wrowp("qtdparcelas") * wrowp("vlparcelas")
        tbContratoAux.Rows(0)("tipoacordo") = 1
        wrowp = Nothing
        ' AcceptChanges leaves the rows Unchanged rather than Added before they are handed to the
        ' next dialog.
        tbContratoAux.AcceptChanges()
        ' Row 0 is always the entry (nparcela 0), recorded as already paid today at the chosen
        ' store with codstatus 2.
        tbParcelaAux.Rows.Clear()
        tbParcelaAux.Rows.Add()
        Dim wrp As DataRow = tbParcelaAux.Rows(0)
        wrp("tipoentrada") = 1
        wrp("nparcela") = 0
        wrp("descrparcela") = "ENTRADA"
        wrp("valor") = wn_entrada
        wrp("dtvencimento") = wd_datadehoje
        wrp("dtpagamento") = wd_datadehoje
        wrp("hrpagamento") = wstrdatahora
        wrp("vlmulta") = 0
        wrp("vljuros") = 0
        wrp("vldesconto") = 0
        wrp("vlpago") = wn_entrada
        wrp("codlojapagto") = cmbLoja.EditValue
        wrp("liberamulta") = 0
        wrp("liberajuros") = 0
        wrp("codstatus") = 2
        wrp("ndoc") = ""
        wrp = Nothing
        ' For a single-payment plan (0 installments) the loop does not run, and only the entry row
        ' exists.
        For x = 1 To wn_qtdparc
            tbParcelaAux.Rows.Add()
            wrp = tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1)
            wrp("tipoentrada") = 0
            wrp("nparcela") = x
            wrp("descrparcela") = CStr(x) & "/" & wn_qtdparc
            wrp("valor") = wn_vlparc
            ' Each due date is counted from today, not from the previous one. Starting on Jan 31,
            ' installment 1 falls on the last day of February and installment 2 on Mar 31.
            wrp("dtvencimento") = wd_datadehoje.AddMonths(x)
            wrp("dtpagamento") = DBNull.Value
            wrp("hrpagamento") = DBNull.Value
            wrp("vlmulta") = 0
            wrp("vljuros") = 0
            wrp("vldesconto") = 0
            wrp("vlpago") = 0
            wrp("codlojapagto") = DBNull.Value
            wrp("liberamulta") = 0
            wrp("liberajuros") = 0
            wrp("codstatus") = 1
            wrp("ndoc") = ""
            wrp = Nothing
        Next x
        tbParcelaAux.AcceptChanges()
        stCrediario.confirma = False
        stCrediario.tipoacordo = 1
        ' stCrediario.confirma is reset before the dialog, so only a confirmation made in this
        ' call closes the form.
        frmCredEfetivarContrato.ShowDialog()
        If stCrediario.confirma Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Builds a contract for a plan without an entry. The contract row has codstatus 2, entry 0 and
    ''' saldo equal to the full agreement total, and no entry row is written, so the installments
    ''' are numbered from 1.
    ''' </summary>
    Private Sub cmdEscolherS_Click(sender As System.Object, e As System.EventArgs) Handles cmdEscolherS.Click
        Dim wn_vlentrada As Single = 0
        Dim wn_vlparc As Single = 0
        Dim wn_qtdparc As Integer = 0
        Dim wrowp As DataRow
        Dim wstrdatahora As String
        Dim x As Integer
        If linha_valida(GridView4) = False Then Exit Sub
        wrowp = DsCrediario.cred_planoss.Rows(wn_linhadev(GridView4))
        wn_vlentrada = wrowp("qtdparcelas") * wrowp("vlparcelas")
        wn_vlparc = wrowp("vlparcelas")
        wn_qtdparc = wrowp("qtdparcelas")
        stCrediario.codplanoescolhido = wrowp("codigo")
        stCrediario.descrplanoescolhido = wrowp("descricao")
        wrowp = Nothing
        wstrdatahora = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
        tbContratoAux.Rows.Clear()
        tbContratoAux.Rows.Add()
        wrowp = DsCrediario.cred_planoss.Rows(wn_linhadev(GridView4))
        tbContratoAux.Rows(0)("codcli") = stCliente.codigo
        tbContratoAux.Rows(0)("codloja") = cmbLoja.EditValue
        tbContratoAux.Rows(0)("codplano") = stCrediario.codplanoescolhido
        tbContratoAux.Rows(0)("codstatus") = 2
        tbContratoAux.Rows(0)("codusuario") = stUsuario.codigo
        tbContratoAux.Rows(0)("dtemissao") = wd_datadehoje
        tbContratoAux.Rows(0)("hremissao") = wstrdatahora
        tbContratoAux.Rows(0)("qtdparcelas") = wn_qtdparc
        tbContratoAux.Rows(0)("vlcompra") = stCrediario.valortotalacordo
        tbContratoAux.Rows(0)("vlentrada") = 0
        tbContratoAux.Rows(0)("vlsaldo") = stCrediario.valortotalacordo
        tbContratoAux.Rows(0)("vltac") = wrowp("vtac")
        tbContratoAux.Rows(0)("vljuros") = wrowp("vljuros")
        tbContratoAux.Rows(0)("vltotal") = wrowp("qtdparcelas") * wrowp("vlparcelas")
        tbContratoAux.Rows(0)("tipoacordo") = 1
        wrowp = Nothing
        tbContratoAux.AcceptChanges()
        tbParcelaAux.Rows.Clear()
        ' Same monthly schedule as with an entry: each installment is unpaid, due AddMonths(x)
        ' from today, and has no payment store.
        For x = 1 To wn_qtdparc
            tbParcelaAux.Rows.Add()
            wrowp = tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1)
            wrowp("tipoentrada") = 0
            wrowp("nparcela") = x
            wrowp("descrparcela") = CStr(x) & "/" & wn_qtdparc
            wrowp("valor") = wn_vlparc
            wrowp("dtvencimento") = wd_datadehoje.AddMonths(x)
            wrowp("dtpagamento") = DBNull.Value
            wrowp("hrpagamento") = DBNull.Value
            wrowp("vlmulta") = 0
            wrowp("vljuros") = 0
            wrowp("vldesconto") = 0
            wrowp("vlpago") = 0
            wrowp("codlojapagto") = DBNull.Value
            wrowp("liberamulta") = 0
            wrowp("liberajuros") = 0
            wrowp("codstatus") = 1
            wrowp("ndoc") = ""
            wrowp = Nothing
        Next x
        tbParcelaAux.AcceptChanges()
        stCrediario.confirma = False
        stCrediario.tipoacordo = 1
        frmCredEfetivarContrato.ShowDialog()
        If stCrediario.confirma Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exit for the window, since the close box is disabled.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dispose()
    End Sub
    ''' <summary>
    ''' Builds a text summary of the selected plan with an entry and opens frmChamadoIncluir with it
    ''' pre-filled as a new record (operacao "I", tipo 4). Nothing is read back after the dialog.
    ''' Single-payment plans show the frmCredAcordo totals for immediate payment, and other plans
    ''' show the installment totals.
    ''' </summary>
    Private Sub cmdChamadoEntrada_Click(sender As Object, e As EventArgs) Handles cmdChamadoEntrada.Click
        Dim wvlr1 As String
        Dim wvlr2 As String
        If linha_valida(GridView3) = False Then Exit Sub
        Dim wrowp As DataRow = DsCrediario.cred_planosc.Rows(wn_linhadev(GridView3))
        wvlr1 = ""
        wvlr2 = ""
        wvlr1 = "DATA BASE DO CÁLCULO: " & frmCredAcordo.lblDataBase.Text & vbCrLf
        If wrowp("qtdparcelas") = 0 Then
            wvlr2 = "VALOR ORIGINAL: R$ " & Format(frmCredAcordo.wn_tot_orginalavista, "n2")
            wvlr2 = wvlr2 & " | JUROS: R$ " & Format(frmCredAcordo.wn_tot_jurosavista, "n2")
            wvlr2 = wvlr2 & " | VALOR CORRIGIDO: R$ " & Format(frmCredAcordo.wn_tot_corrigidoavista, "n2")
            wvlr1 = wvlr1 & wvlr2 & vbCrLf
        Else
            wvlr2 = "VALOR ORIGINAL: R$ " & Format(frmCredAcordo.wn_tot_orginal, "n2")
            wvlr2 = wvlr2 & " | JUROS: R$ " & Format(frmCredAcordo.wn_tot_juros, "n2")
            wvlr2 = wvlr2 & " | VALOR CORRIGIDO: R$ " & Format(frmCredAcordo.wn_tot_corrigido, "n2")
            wvlr1 = wvlr1 & wvlr2 & vbCrLf
        End If


        wvlr2 = "PLANO DESEJADO: " & wrowp("descricao")
        wvlr2 = wvlr2 & " | VALOR DA ENTRADA: R$ " & Format(wrowp("vlentrada"), "n2")
        wvlr1 = wvlr1 & wvlr2 & vbCrLf

        ' The installment line is omitted for single-payment plans, whose vlparcelas is 0.
        If wrowp("qtdparcelas") <> 0 Then
            wvlr2 = "QUANTIDADE DE PARCELAS: " & wrowp("qtdparcelas")
            wvlr2 = wvlr2 & " | VALOR DAS PARCELAS: R$ " & Format(wrowp("vlparcelas"), "n2")
            wvlr1 = wvlr1 & wvlr2
        End If
        wrowp = Nothing

        wvlr1 = wvlr1 & vbCrLf
        ' Every field of stCredChamado is set before the dialog, so values left from an earlier
        ' call are not reused.
        stCredChamado.codcli = stCliente.codigo
        stCredChamado.nomecliente = stCliente.nome
        stCredChamado.tipo = 4
        stCredChamado.negativar = -1
        stCredChamado.tipoedit = False
        stCredChamado.codchamadobase = 0
        stCredChamado.descricao = wvlr1
        stCredChamado.datacontato = frmCredAcordo.wd_databasecalculo
        stCredChamado.operacao = "I"
        stCredChamado.confirma = False
        frmChamadoIncluir.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same handoff for a plan without an entry. It always uses the installment totals of
    ''' frmCredAcordo and starts the text with a proposal heading and a blank line.
    ''' </summary>
    Private Sub cmdChamadoSemEntrada_Click(sender As Object, e As EventArgs) Handles cmdChamadoSemEntrada.Click
        Dim wvlr1 As String
        If linha_valida(GridView4) = False Then Exit Sub
        wvlr1 = ""
        wvlr1 = wvlr1 & "PROPOSTA DE ACORDO" & vbCrLf
        wvlr1 = wvlr1 & vbCrLf
        wvlr1 = wvlr1 & "DATA BASE DO CÁLCULO: " & frmCredAcordo.lblDataBase.Text & vbCrLf
        wvlr1 = wvlr1 & "VALOR ORIGINAL: R$ " & Format(frmCredAcordo.wn_tot_orginal, "n2") & vbCrLf
        wvlr1 = wvlr1 & "JUROS: R$ " & Format(frmCredAcordo.wn_tot_juros, "n2") & vbCrLf
        wvlr1 = wvlr1 & "VALOR CORRIGIDO: R$ " & Format(frmCredAcordo.wn_tot_corrigido, "n2") & vbCrLf
        Dim wrowp As DataRow = DsCrediario.cred_planoss.Rows(wn_linhadev(GridView4))
        wvlr1 = wvlr1 & "PLANO DESEJADO: " & wrowp("descricao") & vbCrLf
        wvlr1 = wvlr1 & "QUANTIDADE DE PARCELAS: " & wrowp("qtdparcelas") & vbCrLf
        wvlr1 = wvlr1 & "VALOR DAS PARCELAS: R$ " & Format(wrowp("vlparcelas"), "n2") & vbCrLf
        wrowp = Nothing
        wvlr1 = wvlr1 & vbCrLf
        stCredChamado.codcli = stCliente.codigo
        stCredChamado.nomecliente = stCliente.nome
        stCredChamado.tipo = 4
        stCredChamado.negativar = -1
        stCredChamado.tipoedit = False
        stCredChamado.codchamadobase = 0
        stCredChamado.descricao = wvlr1
        stCredChamado.datacontato = frmCredAcordo.wd_databasecalculo
        stCredChamado.operacao = "I"
        stCredChamado.confirma = False
        frmChamadoIncluir.ShowDialog()
    End Sub
End Class
