''' <summary>
''' Confirms and submits either a credit sale contract (when stCrediario.tipoacordo is 0) or a
''' settlement agreement (any other value). On load it sets the captions and the installment grid's
''' editing rules, binds the shared tbContratoAux and tbParcelaAux tables, rounds installment values
''' and keeps a copy of them in tbParcelasIniciais. The save handler validates either check numbers
''' or changed due dates, asks for confirmation, and sends contract and installments to the server
''' through a local service object or a SOAP client, chosen by wc_tipoacesso. On success it stores
''' the returned code in stCrediario, sets stCrediario.confirma and disposes the form.
''' </summary>
Public Class frmCredEfetivarContrato

    ''' <summary>
    ''' When True, the installments are checks and saving validates check numbers instead of due
    ''' dates; it is forced to False for agreements.
    ''' </summary>
    Dim wl_controlecheque As Boolean
    Private Sub frmCredEfetivarContrato_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If stCrediario.tipoacordo = 0 Then
            Me.Text = "Efetivação de Contrato de Crediário"
            fraAcordo.Text = "Valor da Compra"
            lblAcordo.Visible = False
            navSalvar.Caption = "Efetivar Contrato"

            ' Contract mode takes the check setting from the frmCredAnaliseCredito default
            ' instance, so that form must have set it before this one loads.
            wl_controlecheque = frmCredAnaliseCredito.wl_controlecheque

        Else
            Me.Text = "Efetivação de Contrato de Acordo"
            fraAcordo.Text = "Valor do Acordo"
            lblAcordo.Visible = True
            navSalvar.Caption = "Efetivar Acordo"
            wl_controlecheque = False
        End If

        ' In check mode these column rules are skipped, so the ndoc column keeps whatever the
        ' designer gave it.
        If wl_controlecheque = False Then
            If stCrediario.alteravencecaixa Then

                GridView3.Columns.Item("dtvencimento").OptionsColumn.AllowEdit = True
                GridView3.Columns.Item("dtvencimento").OptionsColumn.AllowFocus = True
            Else
                GridView3.Columns.Item("dtvencimento").OptionsColumn.AllowEdit = False
                GridView3.Columns.Item("dtvencimento").OptionsColumn.AllowFocus = False
            End If

            If stCrediario.alteravalorcaixa Then

                GridView3.Columns.Item("valor").OptionsColumn.AllowEdit = True
                GridView3.Columns.Item("valor").OptionsColumn.AllowFocus = True
            Else
                GridView3.Columns.Item("valor").OptionsColumn.AllowEdit = False
                GridView3.Columns.Item("valor").OptionsColumn.AllowFocus = False
            End If

            ' Outside check mode the check number column is hidden and locked.
            GridView3.Columns.Item("ndoc").OptionsColumn.AllowEdit = False
            GridView3.Columns.Item("ndoc").OptionsColumn.AllowFocus = False
            GridView3.Columns.Item("ndoc").Visible = False
        End If


        lblCliente.Text = stCliente.nome
        lblPlano.Text = stCrediario.descrplanoescolhido

        CredcontratoBindingSource.DataSource = tbContratoAux
        CredparcelaBindingSource.DataSource = tbParcelaAux

        ' Rounding runs before the snapshot, so tbParcelasIniciais holds the adjusted values that
        ' later edits are compared against.
        arredondar_e_acertar_diferencas()

        ' consiste_crediario matches this copy to tbParcelaAux by row index, so rows must not be
        ' added, removed or reordered while the form is open.
        tbParcelasIniciais = tbParcelaAux.Copy
    End Sub

    Dim tbParcelasIniciais As New DataTable("parcelasiniciais")
    ''' <summary>
    ''' Returns False at the first failing installment after showing a message. Example: original
    ''' due date the 10th, margin 5, chosen the 16th gives dif 6 &gt; 5 and is rejected, while the
    ''' 15th passes. An earlier date gives a negative dif, so only the not-before-today rule limits
    ''' it. Without alteravencecaixa nothing is checked.
    ''' </summary>
    Public Function consiste_crediario() As Boolean

        If stCrediario.alteravencecaixa = True Then
            Dim dr As DataRow
            Dim l As Integer
            Dim dif As Integer
            For l = 0 To tbParcelaAux.Rows.Count - 1
                dr = tbParcelaAux.Rows(l)
                dif = DateDiff(DateInterval.Day, tbParcelasIniciais.Rows(l).Item("dtvencimento"), dr("dtvencimento"))

                If dif > stCrediario.alteravencemargem Then
                    mensagem("Atenção!", "Vencimento escolhido não pode ser maior que " & stCrediario.alteravencemargem & " dia(s) do vencimento determinado pelo sistema. Parcela: " & dr("descrparcela") & ".")
                    Return False
                End If

                If dr("dtvencimento") < Today Then
                    mensagem("Atenção!", "Vencimento escolhido não pode ser antes da data atual.")
                    Return False
                End If

                dr = Nothing
            Next
        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes the trimmed number back into each row before testing it, so the saved data also loses
    ''' surrounding spaces; stops at the first blank number.
    ''' </summary>
    Public Function consiste_cheque() As Boolean

        Dim dr As DataRow
        Dim l As Integer
        For l = 0 To tbParcelaAux.Rows.Count - 1
            dr = tbParcelaAux.Rows(l)

            dr.Item("ndoc") = Trim(dr.Item("ndoc"))
            If dr.Item("ndoc") = "" Then
                mensagem("Atenção!", "Preencher todos os números de cheque.")
                Return False
            End If

            dr = Nothing
        Next

        Return True

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If wl_controlecheque = True Then
            If consiste_cheque() = False Then Exit Sub
        Else
            If consiste_crediario() = False Then Exit Sub
        End If

        ' Builds the confirmation text from the two amounts: both nonzero gives down payment plus
        ' financed balance, only CalcEdit1 gives a cash payment, and otherwise only the financed
        ' balance is quoted.
        Dim wtexto As String
        wtexto = ""
        If CalcEdit1.Value <> 0 Then
            If CalcEdit5.Value <> 0 Then
                wtexto = "com entrada de R$ " & Format(CalcEdit1.Value, "n2") & " e saldo financiado de R$ " & Format(CalcEdit5.Value, "n2") & " ?"
            Else
                wtexto = "com pagamento a vista de R$ " & Format(CalcEdit1.Value, "n2") & " ?"
            End If
        Else
            wtexto = "com saldo financiado de R$ " & Format(CalcEdit5.Value, "n2") & " ?"
        End If

        If stCrediario.tipoacordo = 0 Then
            If confirma("Efetivação", "Confirma efetivação do contrato de crediário " & wtexto) = False Then
                Exit Sub
            End If
        Else
            If confirma("Efetivação", "Confirma efetivação do contrato de acordo " & wtexto) = False Then
                Exit Sub
            End If
        End If


        Dim wconOK As Boolean = True

        Dim dtsaida As New DataTable

        ' Holds the contract and installment pairs covered by an agreement; it is sent only to the
        ' agreement call and stays empty for plain contracts.
        Dim tbcontratos As New DataTable("contratos")
        tbcontratos.Columns.Add("codigocontrato", GetType(Integer))
        tbcontratos.Columns.Add("codigoparcela", GetType(Integer))


        ' Collects open installments with codstatus 1 whose contract is marked in
        ' contratos_acordo. The inner loop stops at the first row with a matching code, so only
        ' that row's marcar value counts.
        If stCrediario.tipoacordo = 1 Then
            Dim dr As DataRow
            Dim l, w As Integer
            For l = 0 To frmCredAcordo.dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
                dr = frmCredAcordo.dsTabelas.Tables("cred_parcelaaberto").Rows(l)

                If dr("codstatus") = 1 Then

                    Dim wl_achou As Boolean = False
                    For w = 0 To frmCredAcordo.DsCrediario.contratos_acordo.Rows.Count - 1
                        If frmCredAcordo.DsCrediario.contratos_acordo.Rows(w).Item("codigo") = dr("codcontrato") Then
                            If frmCredAcordo.DsCrediario.contratos_acordo.Rows(w).Item("marcar") = True Then
                                wl_achou = True
                            End If
                            Exit For
                        End If
                    Next

                    If wl_achou Then

                        tbcontratos.Rows.Add()
                        tbcontratos.Rows(tbcontratos.Rows.Count - 1).Item("codigocontrato") = dr("codcontrato")
                        tbcontratos.Rows(tbcontratos.Rows.Count - 1).Item("codigoparcela") = dr("codigo")

                    End If


                End If

                dr = Nothing
            Next
            tbcontratos.AcceptChanges()
        End If

        ' Both branches call the same server methods; "D" uses the WebServiceLocal object directly
        ' and any other value goes through a SOAP client from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try

                exibir_aguardando()

                If stCrediario.tipoacordo = 0 Then
                    dtsaida = WebServiceLocal.frmCredGravarContrato(wn_wregcliente, tbContratoAux, tbParcelaAux)
                Else
                    dtsaida = WebServiceLocal.frmCredGravarContratoAcordo(wn_wregcliente, tbContratoAux, tbParcelaAux, tbcontratos)
                End If

            Catch ex As Exception
                ' Any exception, not only a network failure, ends up as the connection message
                ' below, and dtsaida stays an empty table.
                wconOK = False
            Finally

                fechar_aguardando()

            End Try
        Else
            Try

                exibir_aguardando()

                Dim WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                If stCrediario.tipoacordo = 0 Then
                    dtsaida = WS.frmCredGravarContrato(wn_wregcliente, tbContratoAux, tbParcelaAux)
                Else
                    dtsaida = WS.frmCredGravarContratoAcordo(wn_wregcliente, tbContratoAux, tbParcelaAux, tbcontratos)
                End If

            Catch ex As Exception
                wconOK = False
            Finally

                fechar_aguardando()

            End Try

        End If

        If wconOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server's reply is read from its first row: vf is the success flag, mensagem the
            ' error text and codigo the new contract code. On failure the form stays open so the
            ' user can retry.
            If dtsaida.Rows(0).Item("vf") = False Then
                erro_comum(dtsaida.Rows(0).Item("mensagem"))

            Else

                ' The calling form reads confirma and codigo after this form is disposed.
                stCrediario.confirma = True
                stCrediario.codigo = dtsaida.Rows(0).Item("codigo")
                Me.Dispose()
            End If
        End If


    End Sub


    ''' <summary>
    ''' Rounds every installment to two decimals, then sums only rows whose nparcela is not 0 and
    ''' pushes any gap against the contract's vltotal onto the last row in table order. Example:
    ''' vltotal 100.00 and three rows of 33.333 round to 33.33 each, sum 99.99, vldif -0.01, so the
    ''' last row becomes 33.34. Always returns True.
    ''' </summary>
    Public Function arredondar_e_acertar_diferencas() As Boolean
        Dim dr As DataRow
        Dim l As Integer
        For l = 0 To tbParcelaAux.Rows.Count - 1
            dr = tbParcelaAux.Rows(l)

            dr("valor") = Math.Round(dr("valor"), 2)

            dr = Nothing
        Next


        ' Commits the rounded values so the rows hold no pending changes.
        tbParcelaAux.AcceptChanges()

        Dim vltotal As Decimal = tbContratoAux.Rows(0).Item("vltotal")

        Dim vlsoma As Decimal = 0
        For l = 0 To tbParcelaAux.Rows.Count - 1
            dr = tbParcelaAux.Rows(l)
            If dr("nparcela") <> 0 Then
                vlsoma = vlsoma + CDec(dr("valor"))
            End If
            dr = Nothing
        Next

        vlsoma = Math.Round(vlsoma, 2)
        vltotal = Math.Round(vltotal, 2)

        If vltotal <> vlsoma Then

            Dim vldif As Decimal = vlsoma - vltotal
            vldif = Math.Round(vldif, 2)

            tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1).Item("valor") = tbParcelaAux.Rows(tbParcelaAux.Rows.Count - 1).Item("valor") - vldif
            tbParcelaAux.AcceptChanges()

        End If


        Return True

    End Function

    ''' <summary>
    ''' Closes without saving; stCrediario.confirma is not set here.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
