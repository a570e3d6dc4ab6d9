''' <summary>
''' Splits an amount into installment title rows and appends them to frmNotasLancar.tbTitulo. On
''' load it copies the amount, typed title number and cost center from frmNotasLancar. If an order
''' is listed there, carrega_dataset loads that order's payment-term day offsets into tbFormaPagto,
''' and the installment count defaults to how many offsets came back. Confirming validates the input
''' and works out a title-numbering scheme from the typed text and optNumeracao. It then builds each
''' row's title through numero_titulo and letra_sulfixo, its due date from the offsets or
''' retorna_vencimento, and its value from rounded running totals. Confirm and cancel both end with
''' Dispose.
''' </summary>
Public Class frmNotasLancarParcelamento
    ''' <summary>
    ''' Payment-term day offsets in a single qtde column, ascending; carrega_dataset replaces the
    ''' whole table.
    ''' </summary>
    Dim tbFormaPagto As New DataTable
    ''' <summary>
    ''' True only when carrega_dataset returned rows; cmdConfirma_Click uses it to decide whether
    ''' due dates follow the payment-term offsets.
    ''' </summary>
    Dim wl_formapagto As Boolean

    Private Sub frmNotasLancarParcelamento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A negative amount from the parent is shown as 0, which confirm then rejects as "no
        ' value".
        If frmNotasLancar.CalcEdit3.Value < 0 Then
            CalcEdit3.Value = 0
        Else
            CalcEdit3.Value = frmNotasLancar.CalcEdit3.Value
        End If
        TextEdit1.Text = frmNotasLancar.TextEdit1.Text

        DateEdit1.DateTime = Today
        SpinEdit2.Value = 1
        SpinEdit1.Value = 1
        RadioGroup1.EditValue = "N"
        wl_formapagto = False

        CplocaltituloBindingSource.DataSource = frmNotasLancar.tbLocalTitulo
        CpcontacorrenteBindingSource.DataSource = frmNotasLancar.tbContaCorrente
        ' 0 is the value cmdConfirma_Click treats as "no local selected", so the user must choose
        ' one.
        LookUpEdit1.EditValue = 0
        optNumeracao.EditValue = 1
        optPeriodo.EditValue = 1
        ' The day interval only matters when optPeriodo is 10, so the field starts disabled.
        spDias.Value = 30
        spDias.Enabled = False

        If frmNotasLancar.tbListaPedido.Rows.Count <> 0 Then
            Dim numero As Integer
            ' Only the first listed order's cod_pedido is used for the payment terms.
            numero = frmNotasLancar.tbListaPedido.Rows(0).Item("cod_pedido")
            wl_formapagto = carrega_dataset(numero)
            If wl_formapagto Then
                If tbFormaPagto.Rows.Count <> 0 Then
                    ' Matching the installment count to the offset rows is what makes
                    ' cmdConfirma_Click apply the offsets instead of monthly steps.
                    SpinEdit1.Value = tbFormaPagto.Rows.Count
                End If
            End If
        End If
        ' The cost center comes from the parent's tbCentroCusto row at its LookUpEdit1 index; if
        ' that cell is DBNull, LookUpEdit3 is left unset.
        If Not (IsDBNull(frmNotasLancar.tbCentroCusto.Rows(frmNotasLancar.LookUpEdit1.ItemIndex).Item("cod_cc"))) Then
            LookUpEdit3.EditValue = frmNotasLancar.tbCentroCusto.Rows(frmNotasLancar.LookUpEdit1.ItemIndex).Item("cod_cc")
        End If

    End Sub
    ''' <summary>
    ''' Describes a query as separate table, field, join, where, order and group tables. It selects
    ''' formapagto_dias.qtde through formapagto to the pedcompra whose codigo equals the argument,
    ''' ordered by qtde. It runs locally when wc_tipoacesso is "D" and through the web service proxy
    ''' otherwise. Returns True only when rows came back; any exception returns False.
    ''' </summary>
    Public Function carrega_dataset(ByVal wn_codpedcompra As Integer) As Boolean
        Dim tbtable As New DataTable("tabelas")
        Dim tbfields As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        Call tabelas_SELECT_criar(tbtable, tbfields, tbjoin, tbwhere, tborder, tbgroup)
        Call tabelas_SELECT_inserirtabela(tbtable, "formapagto_dias", "formapagto_dias", 0)
        Call tabelas_SELECT_inserircampos(tbfields, "formapagto_dias", "formapagto_dias.qtde")

        Call tabelas_SELECT_inserirjoin(tbjoin, "formapagto_dias", "inner join formapagto on formapagto_dias.cod_formapagto=formapagto.codigo")
        Call tabelas_SELECT_inserirjoin(tbjoin, "formapagto_dias", "inner join pedcompra on formapagto.codigo=pedcompra.cod_formapagto")
        Call tabelas_SELECT_inserirwhere(tbwhere, "formapagto_dias", "pedcompra.codigo", "Int", wn_codpedcompra, Today, "", 0, False, "=")
        Call tabelas_SELECT_inserirorder(tborder, "formapagto_dias", "formapagto_dias.qtde")

        ' Clearing first means a failed query leaves no stale offsets from an earlier call.
        tbFormaPagto.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFormaPagto = select_tabelas_padrao_unica(wn_wregcliente, tbtable, tbfields, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                proxy = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbFormaPagto = proxy.select_tabelas_padrao_unica(wn_wregcliente, tbtable, tbfields, tbwhere, tbjoin, tborder, tbgroup)
            End If
            Call fechar_aguardando()
            If tb_Vazia(tbFormaPagto) Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' The wait indicator is closed on the failure path too, so it never stays open after
            ' an exception.
            Call fechar_aguardando()
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        Dim Rnt As System.Data.DataRow
        Dim wn_nParcela As Integer
        Dim wd_vencimento As Date
        Dim wc_prefixo As String, wc_sulfixo As String, wc_separa As String
        Dim wl_sulfixo As Boolean, wl_numero As Boolean

        ' Zero, negative and missing-local checks each show a message and return before any row is
        ' added.
        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o lançamento.")
            Return
        End If

        If CalcEdit3.Value < 0 Then
            mensagem("Atenção!", "Valor não pode ser negativo.")
            Return
        End If

        If LookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o LOCAL para o título.")
            Return
        End If

        ' When the installment count equals the offset count, the base date moves back by the
        ' first offset so later rows land relative to the chosen date. Example: offsets 30, 60, 90
        ' and date D give base D-30. Installment 2 is then base+60 = D+30, and installment 3 is
        ' D+60.
        wd_vencimento = DateEdit1.EditValue
        If wl_formapagto Then
            If SpinEdit1.Value = tbFormaPagto.Rows.Count Then
                wd_vencimento = wd_vencimento.AddDays(tbFormaPagto.Rows(0).Item("qtde") * -1)
            End If
        End If

        wc_prefixo = ""
        wc_sulfixo = ""
        wc_separa = ""
        wl_sulfixo = False
        wl_numero = False
        ' The trimmed text is written back, so rows that copy it verbatim get the trimmed form.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text <> "" Then
            ' Option 1 infers the scheme from the text, checking "/", ".", "-" and "\" in that
            ' order, then a trailing "A". Options 2 to 7 append a fixed starting suffix ("A"
            ' letters or "1" numbers) with "/", "-" or no separator.
            Select Case optNumeracao.EditValue
                Case 1
                    If verificar_texto_existe_string(TextEdit1.Text, "/") Then
                        wc_separa = "/"
                    Else
                        If verificar_texto_existe_string(TextEdit1.Text, ".") Then
                            wc_separa = "."
                        Else
                            If verificar_texto_existe_string(TextEdit1.Text, "-") Then
                                wc_separa = "-"
                            Else
                                If verificar_texto_existe_string(TextEdit1.Text, "\") Then
                                    wc_separa = "\"
                                Else
                                    ' A trailing "A" is only recognised when none of the
                                    ' separators appear in the text.
                                    If Mid(TextEdit1.Text, Len(TextEdit1.Text), 1) = "A" Then
                                        wc_separa = "A"
                                    End If
                                End If
                            End If
                        End If
                    End If

                    If wc_separa <> "" Then
                        If wc_separa = "A" Then
                            ' Example: "123A" gives prefix "123" and suffix "A" with no separator,
                            ' so titles run 123A, 123B, 123C.
                            wc_prefixo = Mid(TextEdit1.Text, 1, Len(TextEdit1.Text) - 1)
                            wc_sulfixo = "A"
                            wc_separa = ""
                            wl_sulfixo = True
                        Else
                            ' Example: "555/01" gives prefix "555" and suffix "01". A suffix that
                            ' is neither numeric nor "A" leaves wl_sulfixo False, and every row
                            ' then carries the typed text unchanged.
                            wc_prefixo = conteudo_linha_antestexto(TextEdit1.Text, wc_separa, False)
                            wc_sulfixo = conteudo_linha_apostexto(TextEdit1.Text, wc_separa)
                            If IsNumeric(wc_sulfixo) Then
                                wl_sulfixo = True
                            End If

                            If wc_sulfixo = "A" Then
                                wl_sulfixo = True
                            End If
                        End If
                    Else
                        ' Plain numeric text counts upward per row. Example: "1000" over 3
                        ' installments gives 1000, 1001, 1002.
                        If IsNumeric(TextEdit1.Text) Then
                            wl_numero = True
                        End If
                    End If

                    Exit Select
                Case 2
                    wc_sulfixo = "A"
                    wc_separa = "/"
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True
                    Exit Select

                Case 3
                    wc_sulfixo = "1"
                    wc_separa = "/"
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True

                    Exit Select
                Case 4
                    wc_sulfixo = "A"
                    wc_separa = "-"
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True

                    Exit Select
                Case 5
                    wc_sulfixo = "1"
                    wc_separa = "-"
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True

                    Exit Select
                Case 6
                    wc_sulfixo = "A"
                    wc_separa = ""
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True

                    Exit Select
                Case 7
                    wc_sulfixo = "1"
                    wc_separa = ""
                    wc_prefixo = TextEdit1.Text
                    wl_sulfixo = True

                    Exit Select

            End Select
        End If

        ' One row per installment, appended to the parent's tbTitulo; the new row is always the
        ' last one in the table.
        For wn_nParcela = 1 To SpinEdit1.Value
            frmNotasLancar.tbTitulo.Rows.Add()
            Rnt = frmNotasLancar.tbTitulo.Rows(frmNotasLancar.tbTitulo.Rows.Count - 1)
            Rnt.Item("codigo") = 0
            Rnt.Item("cod_nota") = 0
            ' With neither flag set, every installment gets the same title text.
            If Not wl_sulfixo Then
                If wl_numero Then
                    If wn_nParcela = 1 Then
                        Rnt.Item("titulo") = TextEdit1.Text
                    Else
                        Rnt.Item("titulo") = Val(TextEdit1.Text) + (wn_nParcela - 1)
                    End If
                Else
                    Rnt.Item("titulo") = TextEdit1.Text
                End If
            Else
                Rnt.Item("titulo") = numero_titulo(wn_nParcela, wc_prefixo, wc_sulfixo, wc_separa)
            End If
            Rnt.Item("cod_local") = LookUpEdit1.EditValue
            Rnt.Item("cod_status") = 1
            Rnt.Item("extra") = RadioGroup1.EditValue
            ' The first installment always uses the picked date, whatever the payment terms say.
            If wn_nParcela = 1 Then
                Rnt.Item("dtvencimento") = DateEdit1.EditValue
            Else
                If wl_formapagto Then
                    If SpinEdit1.Value = tbFormaPagto.Rows.Count Then
                        ' Installment n takes offset row n-1, added to the shifted base date
                        ' computed above.
                        Rnt.Item("dtvencimento") = wd_vencimento.AddDays(tbFormaPagto.Rows(wn_nParcela - 1).Item("qtde"))
                    Else
                        ' Payment terms were found but the count was changed by the user, so the
                        ' terms are dropped in favour of monthly steps.
                        Rnt.Item("dtvencimento") = wd_vencimento.AddMonths(wn_nParcela - 1)
                    End If
                Else
                    Rnt.Item("dtvencimento") = retorna_vencimento(wn_nParcela)
                End If
            End If
            ' Each row gets the difference of the rounded running totals. For example, 100.00 over
            ' 3 installments gives 33.33, 33.34 and 33.33.
            Rnt.Item("vloriginal") = Math.Round(CalcEdit3.Value * wn_nParcela / SpinEdit1.Value, 2) - Math.Round(CalcEdit3.Value * (wn_nParcela - 1) / SpinEdit1.Value, 2)
            Rnt.Item("vldesconto") = 0
            Rnt.Item("vljuros") = 0
            Rnt.Item("documento") = ""
            ' Installment numbers start at SpinEdit2. Example: start 3 with 2 installments gives 3
            ' and 4.
            Rnt.Item("nparcela") = SpinEdit2.Value + (wn_nParcela - 1)
            If IsNothing(LookUpEdit3.EditValue) Then
                Rnt.Item("cod_cc") = DBNull.Value
            Else
                Rnt.Item("cod_cc") = LookUpEdit3.EditValue
            End If

            Rnt = Nothing
        Next

        ' Closes the dialog once all rows are in the parent table.
        Dispose()

    End Sub

    ''' <summary>
    ''' Clears the cost center; confirm then writes DBNull into cod_cc.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        LookUpEdit3.EditValue = DBNull.Value
    End Sub

    ''' <summary>
    ''' Due date for installment n counted from DateEdit1. optPeriodo 1 adds n-1 months; 10 adds
    ''' (n-1) times spDias days. Example: installment 3 every 15 days gives +30 days. Only these two
    ''' values assign a result.
    ''' </summary>
    Public Function retorna_vencimento(ByVal wn_parcela As Integer) As Date
        Dim wn_qtdedias As Integer
        Dim dt1 As Date = DateEdit1.DateTime

        Select Case optPeriodo.EditValue
            Case 1
                wn_qtdedias = wn_parcela - 1
                retorna_vencimento = dt1.AddMonths(wn_qtdedias)
            Case 10
                wn_qtdedias = wn_parcela - 1
                wn_qtdedias = wn_qtdedias * spDias.Value
                retorna_vencimento = dt1.AddDays(wn_qtdedias)

        End Select
    End Function
    ''' <summary>
    ''' Builds one installment's title as prefix, separator and suffix. The first installment keeps
    ''' the starting suffix. Later ones get the next letter, or the starting number plus n-1,
    ''' formatted by strzeron with the original suffix length. A title longer than 15 characters, or
    ''' a numeric suffix that fails to convert, yields an empty string.
    ''' </summary>
    Public Function numero_titulo(ByVal wn_parcela As Integer, ByVal wc_prefixo As String, ByVal wc_sulfixo As String, ByVal wc_separa As String) As String
        Dim wc_titulo As String
        Dim wn_nova As Integer
        Dim wn_qtde As Integer

        wc_titulo = ""
        If wc_sulfixo = "A" Then
            If wn_parcela = 1 Then
                wc_titulo = wc_prefixo & wc_separa & wc_sulfixo
            Else
                ' Beyond installment 26, letra_sulfixo returns "", so the title ends at the
                ' separator.
                wc_titulo = wc_prefixo & wc_separa & letra_sulfixo(wn_parcela)
            End If

            If Len(wc_titulo) > 15 Then
                wc_titulo = ""
            End If
        Else
            Try
                wn_qtde = Len(wc_sulfixo)
                wn_nova = CType(wc_sulfixo, Integer)
                If wn_parcela = 1 Then
                    wc_titulo = wc_prefixo & wc_separa & wc_sulfixo
                Else
                    ' Example: suffix "01" at installment 3 gives 3, formatted with width 2 after
                    ' "555/".
                    wn_nova = wn_nova + wn_parcela - 1
                    wc_titulo = (wc_prefixo & wc_separa) & strzeron(wn_nova, wn_qtde)
                End If

                If Len(wc_titulo) > 15 Then
                    wc_titulo = ""
                End If
            Catch ex As Exception
                wc_titulo = ""
            End Try
        End If

        numero_titulo = wc_titulo

    End Function
    ''' <summary>
    ''' Maps installments 2 to 26 onto B to Z. Installment 1 and anything outside that range return
    ''' "", since numero_titulo supplies "A" itself for the first installment.
    ''' </summary>
    Public Function letra_sulfixo(ByVal wn_parcela As Integer) As String
        Dim wc_sulfixo As String
        wc_sulfixo = ""

        Select Case wn_parcela
            Case 2
                wc_sulfixo = "B"
            Case 3
                wc_sulfixo = "C"
            Case 4
                wc_sulfixo = "D"
            Case 5
                wc_sulfixo = "E"
            Case 6
                wc_sulfixo = "F"
            Case 7
                wc_sulfixo = "G"
            Case 8
                wc_sulfixo = "H"
            Case 9
                wc_sulfixo = "I"
            Case 10
                wc_sulfixo = "J"
            Case 11
                wc_sulfixo = "K"
            Case 12
                wc_sulfixo = "L"
            Case 13
                wc_sulfixo = "M"
            Case 14
                wc_sulfixo = "N"
            Case 15
                wc_sulfixo = "O"
            Case 16
                wc_sulfixo = "P"
            Case 17
                wc_sulfixo = "Q"
            Case 18
                wc_sulfixo = "R"
            Case 19
                wc_sulfixo = "S"
            Case 20
                wc_sulfixo = "T"
            Case 21
                wc_sulfixo = "U"
            Case 22
                wc_sulfixo = "V"
            Case 23
                wc_sulfixo = "W"
            Case 24
                wc_sulfixo = "X"
            Case 25
                wc_sulfixo = "Y"
            Case 26
                wc_sulfixo = "Z"
            Case Else
                wc_sulfixo = ""
        End Select

        letra_sulfixo = wc_sulfixo

    End Function

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub optPeriodo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optPeriodo.SelectedIndexChanged
        ' Values below 10 mean monthly periods, so the day count is disabled. Otherwise it is
        ' enabled and focused for entry.
        If optPeriodo.EditValue < 10 Then
            spDias.Enabled = False
        Else
            spDias.Enabled = True
            spDias.Focus()
        End If
    End Sub
End Class
