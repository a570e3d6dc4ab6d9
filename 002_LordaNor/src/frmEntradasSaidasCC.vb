''' <summary>
''' Shows the incoming and outgoing movements of one current account over a date range, with an
''' opening and a closing balance. On load, the account lookup is filled. The search button first
''' reads the account's balance into tbSaldo, then checks the period, fetches the detailed movements
''' into tbES, and adds them to that balance to get the closing figure. Each server call goes to
''' WebServiceLocal when wc_tipoacesso is "D", and otherwise to the SOAP client returned by
''' criar_obj_web(0). The print link builds its header from the labels the search fills.
''' </summary>
Public Class frmEntradasSaidasCC

    ''' <summary>
    ''' Each table is replaced by the one the server returns, so Rows.Clear only matters if the call
    ''' that would replace it fails.
    ''' </summary>
    Private tbConta As New DataTable
    Private tbES As New DataTable
    Private tbSaldo As New DataTable


    Private Sub frmEntradasSaidasCC_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() Then
            tbES.Rows.Clear()

            dtVence1.DateTime = Today
            dtVence2.DateTime = Today.AddDays(7)

            ' Preselects the first account. This line is only reached after carrega_dataset
            ' returned True.
            lookConta.EditValue = tbConta.Rows(0)("codigo")
            optData.EditValue = "S"

            lblInicio.Text = ""
            lblFinal.Text = ""
        Else
            ' If the accounts could not be loaded, the form is closed before it is used.
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbConta.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbConta = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            Else
                Dim servicoWebNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicoWebNV = criar_obj_web(0)
                tbConta = servicoWebNV.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            End If
            ' The waiting indicator is closed here and again in the Catch, because an exception
            ' from the call would skip this line.
            fechar_aguardando()
            If tb_Vazia(tbConta) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpcontacorrenteBindingSource.DataSource = tbConta

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carrega_dataset_saldo() As Boolean
        tbSaldo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Takes the saldo of the account's statement row with the highest codigo. The
                ' search uses that value as the opening balance.
                tbSaldo = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, "select top 1 saldo from cp_extrato where cod_cc=@pvalor order by codigo desc", lookConta.EditValue)
            Else
                Dim servicoWebNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicoWebNV = criar_obj_web(0)
                tbSaldo = servicoWebNV.carrega_cadastro_query_int(wn_wregcliente, "select top 1 saldo from cp_extrato where cod_cc=@pvalor order by codigo desc", lookConta.EditValue)
            End If
            fechar_aguardando()
            If tb_Vazia(tbSaldo) Then
                erro_comum("Não foi possível carregar Saldo da Conta.")
                Return False
            End If
            ' Besides the tb_Vazia check, a table with no rows also means the account has no
            ' statement yet, so the search stops.
            If tbSaldo.Rows.Count = 0 Then
                mensagem("Atenção!", "Saldo de conta corrente ainda não inicializado.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If Not carrega_dataset_saldo() Then
            Exit Sub
        End If
        ' With "S" selected, a start on Monday or Sunday moves back to the preceding Saturday. An
        ' end on Saturday or Sunday moves back to Friday. Both pickers show the moved dates.
        If optData.EditValue = "S" Then
            'ajustar datas que caem no final de semana
            If dtVence1.DateTime.DayOfWeek = DayOfWeek.Monday Then
                dtVence1.DateTime = dtVence1.DateTime.AddDays(-2)
            ElseIf dtVence1.DateTime.DayOfWeek = DayOfWeek.Sunday Then
                dtVence1.DateTime = dtVence1.DateTime.AddDays(-1)
            End If
            If dtVence2.DateTime.DayOfWeek = DayOfWeek.Saturday Then
                dtVence2.DateTime = dtVence2.DateTime.AddDays(-1)
            ElseIf dtVence2.DateTime.DayOfWeek = DayOfWeek.Sunday Then
                dtVence2.DateTime = dtVence2.DateTime.AddDays(-2)
            End If
        End If
        Dim data1 As DateTime = dtVence1.DateTime
        Dim data2 As DateTime = dtVence2.DateTime
        Dim dias As Integer
        ' The period is checked after the weekend shift, so it is the shifted dates that are
        ' tested.
        If data1 > data2 Then
            mensagem("Atenção!", "Período inválido.")
            Exit Sub
        Else
            ' Counts whole days between the dates, so a difference of 90 is accepted and 91 is
            ' rejected. A single day gives 0.
            dias = DateDiff(DateInterval.Day, data1, data2)
            If dias > 90 Then
                mensagem("Atenção!", "Período máximo para consulta é de 90 dias.")
                Exit Sub
            Else
                tbES.Rows.Clear()
                Try
                    exibir_aguardando()
                    If wc_tipoacesso = "D" Then
                        tbES = WebServiceLocal.dsEntradasSaidasCC_Detalhado(wn_wregcliente, data1, data2, lookConta.EditValue)
                    Else
                        Dim servicoWebNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        servicoWebNV = criar_obj_web(0)
                        tbES = servicoWebNV.dsEntradasSaidasCC_Detalhado(wn_wregcliente, data1, data2, lookConta.EditValue)
                    End If
                    fechar_aguardando()
                    If tb_Vazia(tbES) Then
                        erro_comum("tbES foi possível carregar tabelas do Servidor.")
                        Exit Sub
                    End If
                    ' Starting from the stored balance, each row with a zero valorentrada
                    ' subtracts its valorsaida, and every other row adds its valorentrada. For
                    ' example, 100 plus an entry of 50 gives 150, and an exit of 30 then leaves
                    ' 120.
                    Dim saldo As Double = tbSaldo.Rows(0)("saldo")
                    For i As Integer = 0 To tbES.Rows.Count - 1
                        With tbES.Rows(i)
                            If .Item("valorentrada") = 0 Then
                                saldo -= .Item("valorsaida")
                            Else
                                saldo += .Item("valorentrada")
                            End If
                        End With
                    Next
                    ' The opening label shows the stored balance unchanged. The closing label
                    ' shows the running result.
                    lblInicio.Text = Format(tbSaldo.Rows(0)("saldo"), "n2")
                    lblFinal.Text = Format(saldo, "n2")
                    EntradassaidasccBindingSource.DataSource = tbES
                Catch ex As Exception
                    ' Closes the indicator and shows the error. The labels and grid keep whatever
                    ' they showed before.
                    fechar_aguardando()
                    erro_comum(ex.Message)
                End Try

            End If
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim lc_texto As String = ""
        ' The labels are empty until a search succeeds, so printing earlier leaves the balances
        ' blank in the header.
        lc_texto = "Resumo por Conta Corrente " & lookConta.Text & " - Período: " & Format(dtVence1.DateTime, "d") & " a " & Format(dtVence2.DateTime, "d")
        lc_texto += vbCrLf
        lc_texto += "Saldo Inicial: " & lblInicio.Text & " | Saldo Final: " & lblFinal.Text
        Call botao_imprimir(GridControl2, GridView2, lc_texto, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form directly, without a separate Close call.
        Me.Dispose()
    End Sub

End Class
