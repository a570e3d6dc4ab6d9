' Builds a peak-hour report for one store or all stores over a date range. On load it fetches the
' active store list and sets default inputs. The search button fetches hourly results per weekday
' into tbVendas, from WebServiceLocal when wc_tipoacesso is "D" and otherwise from a SOAP client.
' carregar_dataset_local then reshapes those results into DsCR.horario_pico: one row per hour from
' 7 to 23, with one column per weekday. A print link previews ChartControl2 in landscape under its
' current title.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Public Class frmCR_HorarioPico

    Dim tbLoja_resumo As New DataTable
    Dim tbVendas As New DataTable
    Private Sub frmCR_HorarioPico_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If the store list fails to load, the form is disposed before any defaults are set, so
        ' nothing further runs on it.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today
        ' An optLoja value of 1 means one chosen store, and only that value enables cmbLoja (see
        ' optLoja_SelectedIndexChanged). Any other value queries every store.
        optLoja.EditValue = 2
        cmbLoja.Enabled = False
        optCriterio.EditValue = 1
        ChartControl2.Titles.Item(0).Text = "Horário de Pico - Atendimentos"
    End Sub
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim wbIntegracao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbIntegracao = criar_obj_web(0)
                tbLoja_resumo = wbIntegracao.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbLoja_resumo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            ' Preselects the first store. The tb_Vazia check above returns early, so this line is
            ' reached only when the table passed that check.
            cmbLoja.EditValue = tbLoja_resumo.Rows(0)!codigo
            Return True
        Catch ex As Exception
            ' The wait indicator opened in the Try is closed on the error path too, so a failed
            ' call does not leave it showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The date dialog exchanges values through the shared stPegaData. confirma is reset first so a
    ''' cancelled dialog leaves the dates untouched. Disposing the default instance makes ShowDialog
    ''' open a fresh form.
    ''' </summary>
    Private Sub GroupControl47_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl47.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wloja As Integer = 0
        Dim pin As DateTime
        Dim pfi As DateTime
        '-----------------------------------------------------periodo
        pin = dtInicio.DateTime
        pfi = dtFinal.DateTime
        Dim wPeriodo As Integer
        ' The day count is inclusive. For example, 1 to 10 of a month gives DateDiff 9 + 1 = 10
        ' days, and any range of 101 days or more is refused.
        wPeriodo = DateDiff(DateInterval.Day, pin, pfi) + 1
        If wPeriodo > 100 Then
            mensagem("Atenção!", "Período não pode ser maior que 100 dias.")
            Exit Sub
        End If
        If optCriterio.EditValue = 1 Then
            ChartControl2.Titles.Item(0).Text = "Horário de Pico - Atendimentos"
        Else
            ChartControl2.Titles.Item(0).Text = "Horário de Pico - Valor Vendas"
        End If
        If optLoja.EditValue = 1 Then
            ' wloja stays 0 when all stores are selected, and that 0 is what the service receives
            ' as the store argument.
            wloja = cmbLoja.EditValue
        End If
        tbVendas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVendas = WebServiceLocal.dsCR_horario_pico(wn_wregcliente, pin, pfi, wloja)
            Else
                Dim wbIntegracao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbIntegracao = criar_obj_web(0)
                tbVendas = wbIntegracao.dsCR_horario_pico(wn_wregcliente, pin, pfi, wloja)
            End If
            ' Each exit path closes the wait indicator before showing a message, because the Catch
            ' below does not run here.
            If tb_Vazia(tbVendas) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            carregar_dataset_local()
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For every result row, this scans the hour rows for the first one whose horanumero equals its
    ''' hora and writes into the column chosen by dia (1 to 7). A row with an hour outside 7 to 23,
    ''' or a dia outside 1 to 7, changes nothing. A repeated hour and day pair keeps the last value.
    ''' optCriterio 1 takes atendimentos and any other value takes vendas. IIf evaluates both
    ''' columns, so both must exist.
    ''' </summary>
    Public Function carregar_dataset_local() As Boolean
        DsCR.horario_pico.Rows.Clear()
        criar_registros_padrao()
        Dim m As Integer
        Dim c As Integer
        For m = 0 To tbVendas.Rows.Count - 1
            For c = 0 To DsCR.horario_pico.Rows.Count - 1
                With DsCR.horario_pico.Rows(c)
                    If tbVendas.Rows(m).Item("hora") = !horanumero Then
                        Select Case tbVendas.Rows(m).Item("dia")
                            Case 1
                                !adom = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 2
                                !aseg = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 3
                                !ater = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 4
                                !aqua = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 5
                                !aqui = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 6
                                !asex = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                            Case 7
                                !asab = IIf(optCriterio.EditValue = 1, tbVendas.Rows(m).Item("atendimentos"), tbVendas.Rows(m).Item("vendas"))
                        End Select
                        Exit For
                    End If
                End With
            Next
        Next
        Return True
    End Function
    Public Function criar_registros_padrao() As Boolean
        ' Creates 17 zero-filled rows for c = 7 to 23. Each label joins c and c + 1, so the last
        ' row joins 23 and 24.
        For c = 7 To 23
            DsCR.horario_pico.Rows.Add()
            With DsCR.horario_pico.Rows(DsCR.horario_pico.Rows.Count - 1)
                !hora = strzeron(c, 2) & " às " & strzeron(c + 1, 2)
                !horanumero = c
                !adom = 0
                !aseg = 0
                !ater = 0
                !aqua = 0
                !aqui = 0
                !asex = 0
                !asab = 0
            End With
        Next
        Return True
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim wcaminho As String = ""

        Dim link As New PrintableComponentLink(New PrintingSystem())

        ' Stretch makes the chart fill the printable page width.
        ChartControl2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        link.Component = ChartControl2

        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' The chart title is stored before CreateDocument builds the pages, and the header event
        ' handler attached above runs during that step.
        wc_auxtitulogrid = ChartControl2.Titles.Item(0).Text
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()

        link.ShowPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and releases its controls.
        Me.Dispose()
    End Sub
End Class
