' A DevExpress grid form that loads a consolidated sales report for a date range and computes its
' per-row ratios and footer totals. On load it restores the saved grid layout, sets a default
' period and fetches two lookup tables: stores and payment groups. The payment-group descriptions
' are used to caption the payment columns. The search button fetches a dataset holding the
' "principal" and "somamedia" tables, fills the derived columns of each "principal" row and binds
' that table to the grid. Footer totals are produced in CustomSummaryCalculate, keyed by each
' summary item's Tag, from other columns' totals and from "somamedia", with the tot fields
' carrying each value from Start through Calculate to Finalize.
Imports DevExpress.XtraEditors.Controls

Public Class frmGarroria
    ''' <summary>
    ''' tbLoja and tbGrupoAux are replaced by the tables the service returns in carregar_dataset, so
    ''' these initial instances only receive the Rows.Clear there; tbGrupoAux supplies the column
    ''' captions.
    ''' </summary>
    Dim tbLoja As DataTable = New DataTable
    Dim tbGrupoAux As DataTable = New DataTable
    ''' <summary>
    ''' Replaced on every search. Its "somamedia" table is still read by the footer summaries after
    ''' "principal" is bound.
    ''' </summary>
    Dim dsGarroria As DataSet = New DataSet

    ''' <summary>
    ''' One field per custom footer Tag (1–17): reset at Start, set at Calculate and handed to the
    ''' grid at Finalize.
    ''' </summary>
    Dim totmediapeca As Decimal = 0
    Dim totvendaatende As Decimal = 0
    Dim totqtdatende As Decimal = 0
    Dim totvendavendedor As Decimal = 0
    Dim totqtdvendedor As Decimal = 0
    Dim totatendimentovendedor As Decimal = 0
    Dim totavistapor As Decimal = 0
    Dim totcartaopor As Decimal = 0
    Dim totoutrospor As Decimal = 0
    Dim totfuncpor As Decimal = 0
    Dim totextrapor As Decimal = 0
    Dim totparticipa1 As Decimal = 0
    Dim totparticipa2 As Decimal = 0
    Dim totparticipa3 As Decimal = 0
    Dim totparticipa4 As Decimal = 0
    Dim totparticipa5 As Decimal = 0
    Dim totprazogeral As Decimal = 0

    Private Sub frmGarroria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout is keyed by the form name, the same key used by cmdSalvarLayout and
        ' cmdExcluirLayout.
        Call Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' The default period is derived from the date one month before today, through
        ' Rotinas.primeiro_dia and Rotinas.ultimo_dia.
        dtInicio.DateTime = Rotinas.primeiro_dia(Today.AddMonths(-1))
        dtFinal.DateTime = Rotinas.ultimo_dia(Today.AddMonths(-1))

        ' On failure the form disposes itself before nome_das_colunas runs, because that method
        ' reads tbGrupoAux, which would be empty.
        If carregar_dataset() = False Then
            Call Me.Dispose()
            Exit Sub
        End If

        Call nome_das_colunas()
    End Sub

    ''' <summary>
    ''' Returns True only when both lookup tables arrive non-empty; an empty table or an exception
    ''' shows an error and returns False. The waiting indicator is closed on every path.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        tbGrupoAux.Rows.Clear()

        Try
            Call Rotinas.exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client. Both paths request the same tables with the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "loja", "codigo")
                tbGrupoAux = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtogrupoaux", "codigo")
            Else
                Dim webService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New on the previous line is replaced at once by the one
                ' Rotinas.criar_obj_web(0) returns.
                webService = Rotinas.criar_obj_web(0)
                tbLoja = webService.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "loja", "codigo")
                tbGrupoAux = webService.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtogrupoaux", "codigo")
            End If

            Call Rotinas.fechar_aguardando()
            ' Or (not OrElse) evaluates both checks; either table being empty aborts the load.
            If Rotinas.tb_Vazia(tbLoja) Or Rotinas.tb_Vazia(tbGrupoAux) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only the store table is bound to a control; the payment-group table is used solely
            ' for captions.
            LojaBindingSource.DataSource = tbLoja

            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Payment-group codes 1 to 4 each caption a trio of columns: value, term and percentage. Code
    ''' 1 goes to the "avista" columns, 2 to "cartao", 3 to "outros" and 4 to "funcionarios". The
    ''' "extra" columns keep their designer captions. Always returns True.
    ''' </summary>
    Public Function nome_das_colunas() As Boolean
        Dim descricao As String

        ' Looks up the "descricao" for "codigo" 1 in tbGrupoAux. Trim strips padding before it is
        ' joined to the caption prefix.
        descricao = Rotinas.find_dataset(tbGrupoAux, "codigo", "descricao", 1)
        GridView1.Columns("avistavalor").Caption = "Valor " & Trim(descricao)
        GridView1.Columns("avistapor").Caption = "Prazo " & Trim(descricao)
        GridView1.Columns("participa1").Caption = "% " & Trim(descricao)

        descricao = Rotinas.find_dataset(tbGrupoAux, "codigo", "descricao", 2)
        GridView1.Columns("cartaovalor").Caption = "Valor " & Trim(descricao)
        GridView1.Columns("cartaopor").Caption = "Prazo " & Trim(descricao)
        GridView1.Columns("participa2").Caption = "% " & Trim(descricao)

        descricao = Rotinas.find_dataset(tbGrupoAux, "codigo", "descricao", 3)
        GridView1.Columns("outrosvalor").Caption = "Valor " & Trim(descricao)
        GridView1.Columns("outrospor").Caption = "Prazo " & Trim(descricao)
        GridView1.Columns("participa3").Caption = "% " & Trim(descricao)

        descricao = Rotinas.find_dataset(tbGrupoAux, "codigo", "descricao", 4)
        GridView1.Columns("funcionarios").Caption = "Valor " & Trim(descricao)
        GridView1.Columns("funcionariospor").Caption = "Prazo " & Trim(descricao)
        GridView1.Columns("participa4").Caption = "% " & Trim(descricao)

        Return True
    End Function

    ''' <summary>
    ''' The current dates are passed through the shared stPegaData structure, and confirma is reset
    ''' so that only an explicit confirmation in the dialog copies new dates back.
    ''' </summary>
    Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance first makes ShowDialog open a freshly created form, not
        ' one left over from an earlier use.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Fetches the report for the chosen period, fills the derived columns of each row, then binds
    ''' the result; failures show an error and leave the grid's binding untouched.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' data_sem_hora is applied to both ends so the service receives the dates without their
        ' time parts.
        Dim dtIni As Date = Rotinas.data_sem_hora(dtInicio.DateTime)
        Dim dtFim As Date = Rotinas.data_sem_hora(dtFinal.DateTime)

        dsGarroria.Tables.Clear()

        Try
            Call Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsGarroria = WebServiceLocal.dsConsultas_Garroria(VariaveisPublicas.wn_wregcliente, dtIni, dtFim)
            Else
                Dim webService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webService = Rotinas.criar_obj_web(0)
                dsGarroria = webService.dsConsultas_Garroria(VariaveisPublicas.wn_wregcliente, dtIni, dtFim)
            End If

            Call Rotinas.fechar_aguardando()
            ' A dataset with no tables is treated as a failed query.
            If dsGarroria.Tables.Count = 0 Then
                Call Rotinas.fechar_aguardando()
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Each ratio falls back to 0 when its divisor is 0. Example: valor_total 1200,
            ' qtde_total 40, qtde_vendas 10, vendedores 4 give mediapeca 30, vendaatende 120,
            ' qtdatende 4, vendavendedor 300, qtdvendedor 10 and atendimentovendedor 2.5.
            For I As Integer = 0 To dsGarroria.Tables("principal").Rows.Count - 1
                With dsGarroria.Tables("principal").Rows(I)
                    If .Item("qtde_total") = 0 Then
                        .Item("mediapeca") = 0
                    Else
                        .Item("mediapeca") = (.Item("valor_total") / .Item("qtde_total"))
                    End If

                    If .Item("qtde_vendas") = 0 Then
                        .Item("vendaatende") = 0
                    Else
                        .Item("vendaatende") = (.Item("valor_total") / .Item("qtde_vendas"))
                    End If

                    If .Item("qtde_vendas") = 0 Then
                        .Item("qtdatende") = 0
                    Else
                        .Item("qtdatende") = (.Item("qtde_total") / .Item("qtde_vendas"))
                    End If

                    If .Item("vendedores") = 0 Then
                        .Item("vendavendedor") = 0
                        .Item("qtdvendedor") = 0
                        .Item("atendimentovendedor") = 0
                    Else
                        .Item("vendavendedor") = (.Item("valor_total") / .Item("vendedores"))
                        .Item("qtdvendedor") = (.Item("qtde_total") / .Item("vendedores"))
                        .Item("atendimentovendedor") = (.Item("qtde_vendas") / .Item("vendedores"))
                    End If

                End With
            Next
            ' Commits the computed values so the rows do not stay marked as modified.
            dsGarroria.Tables("principal").AcceptChanges()

            ' The grid is bound only to "principal". The "somamedia" table stays in dsGarroria for
            ' the term footers.
            GarroriaBindingSource.DataSource = dsGarroria.Tables("principal")

        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turning off print styles makes the printout follow the grid's on-screen appearance. The
    ''' title carries the formatted period.
    ''' </summary>
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        GridView1.OptionsPrint.UsePrintStyles = False
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Gerencial Vendas Consolidado - Período de " + Rotinas.format_data(dtInicio.DateTime) + " até " + Rotinas.format_data(dtFinal.DateTime), True)
    End Sub

    ''' <summary>
    ''' Opens the grid's print preview.
    ''' </summary>
    Private Sub navExportar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExportar.LinkClicked
        Call GridControl1.ShowPrintPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only total summaries are handled; group summaries exit at once. The Calculate step runs once
    ''' per row, but each case overwrites its field with a value that does not depend on the row, so
    ''' the result is a ratio of column totals, not an average of the row ratios.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        If Not e.IsTotalSummary Then
            Exit Sub
        End If

        ' Item, Calculated by a custom formula (average):
        Select Case Convert.ToInt32(e.Item.Tag)
            Case 1
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totmediapeca = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totmediapeca = retorna_valor_divisao("valor_total", "qtde_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totmediapeca
                End Select

            Case 2
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totvendaatende = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totvendaatende = retorna_valor_divisao("valor_total", "qtde_vendas")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totvendaatende
                End Select

            Case 3
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totqtdatende = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totqtdatende = retorna_valor_divisao("qtde_total", "qtde_vendas")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totqtdatende
                End Select

            Case 4
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totvendavendedor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totvendavendedor = retorna_valor_divisao("valor_total", "vendedores")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totvendavendedor
                End Select

            Case 5
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totqtdvendedor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totqtdvendedor = retorna_valor_divisao("qtde_total", "vendedores")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totqtdvendedor
                End Select

            Case 6
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totatendimentovendedor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totatendimentovendedor = retorna_valor_divisao("qtde_vendas", "vendedores")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totatendimentovendedor
                End Select

            ' Tags 7 to 9 take the "mediadias" value whose "codaux" is 1, 2 or 3 from the
            ' "somamedia" table, not from the grid rows.
            Case 7
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totavistapor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totavistapor = Rotinas.find_dataset_dec(dsGarroria.Tables("somamedia"), "codaux", "mediadias", 1)
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totavistapor
                End Select

            Case 8
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totcartaopor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totcartaopor = Rotinas.find_dataset_dec(dsGarroria.Tables("somamedia"), "codaux", "mediadias", 2)
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totcartaopor
                End Select

            Case 9
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totoutrospor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totoutrospor = Rotinas.find_dataset_dec(dsGarroria.Tables("somamedia"), "codaux", "mediadias", 3)
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totoutrospor
                End Select

            ' Tags 10 and 11 report fixed constants set in Calculate; nothing in the rows affects
            ' them.
            Case 10
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totfuncpor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totfuncpor = 15
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totfuncpor
                End Select

            Case 11
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totextrapor = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totextrapor = 1
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totextrapor
                End Select

            ' Tags 12 to 16 give each payment value column's share of the valor_total footer, as a
            ' percentage.
            Case 12
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totparticipa1 = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totparticipa1 = retorna_valor_participacao("avistavalor", "valor_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totparticipa1
                End Select

            Case 13
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totparticipa2 = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totparticipa2 = retorna_valor_participacao("cartaovalor", "valor_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totparticipa2
                End Select

            Case 14
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totparticipa3 = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totparticipa3 = retorna_valor_participacao("outrosvalor", "valor_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totparticipa3
                End Select

            Case 15
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totparticipa4 = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totparticipa4 = retorna_valor_participacao("funcionarios", "valor_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totparticipa4
                End Select

            Case 16
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totparticipa5 = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totparticipa5 = retorna_valor_participacao("extra", "valor_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totparticipa5
                End Select

            Case 17
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totprazogeral = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        totprazogeral = retorna_prazo_geral()
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = totprazogeral
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Returns the footer total of the first argument divided by the footer total of the second, so
    ''' the numerator comes first. A zero denominator returns 0. Example: valor_total 1000,
    ''' qtde_vendas 8 gives 125. The result is a Single, so it carries less precision than the
    ''' Decimal columns.
    ''' </summary>
    Public Function retorna_valor_divisao(wc_campo2 As String, wc_campo1 As String) As Single
        Dim wn_valor As Single = 0

        ' Reads other columns' SummaryValue, so it depends on those footers being computed when
        ' the custom summary runs.
        If Not GridView1.Columns(wc_campo1).SummaryItem.SummaryValue = 0 Then
            wn_valor = GridView1.Columns(wc_campo2).SummaryItem.SummaryValue / GridView1.Columns(wc_campo1).SummaryItem.SummaryValue
        End If

        Return wn_valor
    End Function

    ''' <summary>
    ''' Example: an avistavalor total of 250 over a valor_total of 1000 gives 25. A zero denominator
    ''' returns 0.
    ''' </summary>
    Public Function retorna_valor_participacao(wc_campo2 As String, wc_campo1 As String) As Single
        Dim wn_valor As Single = 0

        If Not GridView1.Columns(wc_campo1).SummaryItem.SummaryValue = 0 Then
            wn_valor = (GridView1.Columns(wc_campo2).SummaryItem.SummaryValue * 100) / GridView1.Columns(wc_campo1).SummaryItem.SummaryValue
        End If

        Return wn_valor
    End Function

    ''' <summary>
    ''' Value-weighted average term: each payment group's value total times its term-column footer,
    ''' summed and divided by the valor_total footer. Example: 600 at 0 days and 400 at 30 days,
    ''' with the rest 0, give 12000 / 1000 = 12. A zero valor_total returns 0.
    ''' </summary>
    Public Function retorna_prazo_geral() As Single
        Dim wn_valor As Single = 0
        Dim wn_soma As Single = 0

        If Not GridView1.Columns("valor_total").SummaryItem.SummaryValue = 0 Then
            wn_soma = 0
            ' The term columns contribute their footer values, which for the term columns come
            ' from the custom summary cases above, not from summing rows.
            wn_soma = wn_soma + (GridView1.Columns("avistavalor").SummaryItem.SummaryValue * GridView1.Columns("avistapor").SummaryItem.SummaryValue)
            wn_soma = wn_soma + (GridView1.Columns("cartaovalor").SummaryItem.SummaryValue * GridView1.Columns("cartaopor").SummaryItem.SummaryValue)
            wn_soma = wn_soma + (GridView1.Columns("outrosvalor").SummaryItem.SummaryValue * GridView1.Columns("outrospor").SummaryItem.SummaryValue)
            wn_soma = wn_soma + (GridView1.Columns("funcionarios").SummaryItem.SummaryValue * GridView1.Columns("funcionariospor").SummaryItem.SummaryValue)
            wn_soma = wn_soma + (GridView1.Columns("extra").SummaryItem.SummaryValue * GridView1.Columns("extrapor").SummaryItem.SummaryValue)
            wn_valor = (wn_soma / GridView1.Columns("valor_total").SummaryItem.SummaryValue)
        End If

        Return wn_valor
    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form name, the same key that frmGarroria_Load reads.
        Call Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Removes the layout stored under the form name, the same key that frmGarroria_Load loads.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

End Class
