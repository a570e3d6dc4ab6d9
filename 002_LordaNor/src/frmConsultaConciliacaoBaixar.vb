''' <summary>
''' Builds a grouped statement of payments before a settlement or reversal, drawing from whichever
''' of two caller forms is named in VariaveisPublicas.stConcilia.nomeform. Amounts that share a key
''' are summed into rows of that caller's tbExtrato table, while amounts with no account are
''' totalled separately into lblNaoDefinido. On load the form fills the table, disposes itself if
''' filling fails, and then binds its grids to the caller's tables. Confirm writes the chosen date
''' and a confirmed flag back to stConcilia and empties the caller's table if the user opts not to
''' post a statement; cancel only clears the flag.
''' </summary>
Public Class frmConsultaConciliacaoBaixar
    ''' <summary>
    ''' Running sum of valorliquido for rows whose cod_conta is DBNull; each fill method resets it
    ''' to zero before looping.
    ''' </summary>
    Dim wn_totalnaodefinido As Decimal

    Private Sub frmConsultaConciliacaoBaixar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim lb_controle As Boolean = False

        ' The fill routine is chosen by caller name; any other name leaves lb_controle False, so
        ' the form disposes itself below.
        Select Case VariaveisPublicas.stConcilia.nomeform
            Case "frmConsultaConciliacao"
                lb_controle = preencher_extrato()
            Case "frmCO_BaixaParcelasArquivo"
                lb_controle = preencher_extrato_baixaautomatica()
        End Select

        ' Disposing inside Load closes the form before it is shown; a failed fill has already
        ' cleared the caller's tbExtrato in its Catch.
        If lb_controle = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' The date defaults to stConcilia.databaixa, and "S" means a statement is posted unless
        ' the user switches to "N" before confirming.
        dtInicio.DateTime = VariaveisPublicas.stConcilia.databaixa
        optExtrato.EditValue = "S"

        ' A value of 1 marks a settlement and 2 a reversal, the same codes that pick the ENTRADA
        ' or ESTORNO prefix; any other value keeps the designer caption.
        Select Case VariaveisPublicas.stConcilia.tipobaixaestorno
            Case 1
                fraTitulo.Text = "Data da Baixa"
            Case 2
                fraTitulo.Text = "Data do Estorno"
        End Select


        ' Binding happens after filling, so the grid opens on rows that are already aggregated.
        Select Case VariaveisPublicas.stConcilia.nomeform
            Case "frmConsultaConciliacao"
                BaixaestornoconciliacaoBindingSource.DataSource = frmConsultaConciliacao.tbExtrato
                CpcontacorrenteBindingSource.DataSource = frmConsultaConciliacao.tbConta
            Case "frmCO_BaixaParcelasArquivo"
                BaixaestornoconciliacaoBindingSource.DataSource = frmCO_BaixaParcelasArquivo.tbExtrato
                CpcontacorrenteBindingSource.DataSource = frmCO_BaixaParcelasArquivo.dsTabelas.Tables("cp_contacorrente")
        End Select

    End Sub

    Public Function preencher_extrato() As Boolean
        Dim II As Integer
        Dim wr_registro As DataRow

        wn_totalnaodefinido = 0

        ' Clearing first matters because incluir_extrato adds to existing rows, so reopening the
        ' form would otherwise double every amount.
        frmConsultaConciliacao.tbExtrato.Rows.Clear()
        Try
            ' Only selected grid rows are used; GetDataSourceRowIndex maps each visible row to its
            ' row in the "detalhado" table, so sorting or filtering the grid does not pick the
            ' wrong record.
            For II = 0 To frmConsultaConciliacao.GridView1.RowCount - 1
                If frmConsultaConciliacao.GridView1.IsRowSelected(II) Then
                    wr_registro = frmConsultaConciliacao.dsPrevisao.Tables("detalhado").Rows(frmConsultaConciliacao.GridView1.GetDataSourceRowIndex(II))

                    ' A row without an account cannot join a statement line. For example, if the
                    ' selection holds 100 with no account plus 50 and 30 sharing one key, the
                    ' label shows 100.00 and tbExtrato gets one row of 80.
                    If IsDBNull(wr_registro("cod_conta")) Then
                        wn_totalnaodefinido += wr_registro("valorliquido")
                    Else
                        Call incluir_extrato(wr_registro("cod_pagto"), wr_registro("cod_grupo"), wr_registro("cod_conta"), wr_registro("valorliquido"))
                    End If

                    wr_registro = Nothing
                End If
            Next II

            lblNaoDefinido.Text = Format(wn_totalnaodefinido, "n2")

            preencher_extrato = True
        Catch ex As Exception
            ' Any failure discards the partial rows, reports the message through erro_comum, and
            ' returns False so Load closes the form.
            frmConsultaConciliacao.tbExtrato.Rows.Clear()
            Call erro_comum(Err.Description)
            preencher_extrato = False
        End Try
    End Function

    Public Function preencher_extrato_baixaautomatica() As Boolean
        Dim II As Integer
        Dim wr_registro As DataRow

        wn_totalnaodefinido = 0

        frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Clear()
        Try
            ' Unlike the grid path, this walks every parcel in tbParcelas without regard to
            ' selection and keeps only those with cod_statusauxiliar = 1.
            For II = 0 To frmCO_BaixaParcelasArquivo.tbParcelas.Rows.Count - 1
                wr_registro = frmCO_BaixaParcelasArquivo.tbParcelas.Rows(II)

                If wr_registro("cod_statusauxiliar") = 1 Then       'somente para pagamentos efetuados

                    If IsDBNull(wr_registro("cod_conta")) Then
                        wn_totalnaodefinido += wr_registro("valorliquido")
                    Else
                        Call incluir_extratobaixaautomatica(wr_registro("cod_pagto"),
                                                            wr_registro("cod_conta"),
                                                            wr_registro("valorliquido"))
                    End If
                End If

                wr_registro = Nothing
            Next II

            lblNaoDefinido.Text = Format(wn_totalnaodefinido, "n2")

            preencher_extrato_baixaautomatica = True
        Catch ex As Exception
            frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Clear()
            Call erro_comum(Err.Description)
            preencher_extrato_baixaautomatica = False
        End Try
    End Function

    ''' <summary>
    ''' Searches tbExtrato linearly for a row with the same payment, group and account. A match gets
    ''' the value added; otherwise a new row is appended with a description built from find_dataset
    ''' lookups. The function always returns True, and exceptions propagate to the caller's Try.
    ''' </summary>
    Public Function incluir_extrato(wn_codpagto As Integer, wn_codgrupo As Integer, wn_codconta As Integer, wn_valor As Decimal) As Boolean
        Dim wr_registro As DataRow
        Dim II As Integer
        Dim ls_grupo As String = ""
        Dim ls_pagto As String = ""
        Dim wn_linha As Integer = -1

        For II = 0 To frmConsultaConciliacao.tbExtrato.Rows.Count - 1
            wr_registro = frmConsultaConciliacao.tbExtrato.Rows(II)
            ' And, not AndAlso, evaluates all three comparisons on every row.
            If wr_registro("cod_pagto") = wn_codpagto And wr_registro("cod_grupo") = wn_codgrupo And wr_registro("cod_conta") = wn_codconta Then
                wn_linha = II
                Exit For
            End If
            wr_registro = Nothing
        Next II

        If wn_linha = -1 Then
            ' Rows.Add() with no arguments appends an empty row, so the last index is that new
            ' row.
            frmConsultaConciliacao.tbExtrato.Rows.Add()

            wn_linha = frmConsultaConciliacao.tbExtrato.Rows.Count - 1
            wr_registro = frmConsultaConciliacao.tbExtrato.Rows(wn_linha)

            ls_grupo = find_dataset(frmConsultaConciliacao.tbGrupoPagto, "codigo", "descricao", wn_codgrupo)
            ls_pagto = find_dataset(frmConsultaConciliacao.tbFormaPagto, "codigo", "descricao", wn_codpagto)

            wr_registro("cod_pagto") = wn_codpagto
            wr_registro("cod_grupo") = wn_codgrupo
            wr_registro("cod_conta") = wn_codconta

            Select Case VariaveisPublicas.stConcilia.tipobaixaestorno
                Case 1
                    ' If no description is found, the text still carries the prefix and spaces,
                    ' for example "ENTRADA  " followed by the payment name.
                    wr_registro("descricao") = "ENTRADA " & ls_grupo & " " & ls_pagto
                Case 2
                    wr_registro("descricao") = "ESTORNO " & ls_grupo & " " & ls_pagto
            End Select

            wr_registro("valor") = wn_valor
            wr_registro = Nothing
        Else
            'ja existe o agrupamento
            wr_registro = frmConsultaConciliacao.tbExtrato.Rows(wn_linha)
            ' The addition keeps a running total per key: two calls with 50 and 30 leave valor at
            ' 80.
            wr_registro("valor") += wn_valor
            wr_registro = Nothing
        End If

        incluir_extrato = True
    End Function

    ''' <summary>
    ''' The grouping key here is only payment and account. The group is not a parameter; it is
    ''' looked up from venda_pagto when a new row is created, and its description then comes from
    ''' venda_pagtogrupo.
    ''' </summary>
    Public Function incluir_extratobaixaautomatica(wn_codpagto As Integer, wn_codconta As Integer, wn_valor As Decimal) As Boolean
        Dim wr_registro As DataRow
        Dim II As Integer
        Dim ls_grupo As String = ""
        Dim ls_pagto As String = ""
        Dim wn_linha As Integer = -1
        Dim wn_codgrupo As Integer

        For II = 0 To frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Count - 1
            wr_registro = frmCO_BaixaParcelasArquivo.tbExtrato.Rows(II)
            ' Because cod_grupo is not compared, parcels sharing payment and account merge even if
            ' their group data differs.
            If wr_registro("cod_pagto") = wn_codpagto And wr_registro("cod_conta") = wn_codconta Then
                wn_linha = II
                Exit For
            End If
            wr_registro = Nothing
        Next II

        If wn_linha = -1 Then
            frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Add()

            wn_linha = frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Count - 1
            wr_registro = frmCO_BaixaParcelasArquivo.tbExtrato.Rows(wn_linha)

            wn_codgrupo = find_dataset_int(frmCO_BaixaParcelasArquivo.dsTabelas.Tables("venda_pagto"), "codigo", "cod_grupo", wn_codpagto)
            ls_grupo = find_dataset(frmCO_BaixaParcelasArquivo.dsTabelas.Tables("venda_pagtogrupo"), "codigo", "descricao", wn_codgrupo)
            ls_pagto = find_dataset(frmCO_BaixaParcelasArquivo.dsTabelas.Tables("venda_pagto"), "codigo", "descricao", wn_codpagto)

            wr_registro("cod_pagto") = wn_codpagto
            wr_registro("cod_grupo") = wn_codgrupo
            wr_registro("cod_conta") = wn_codconta

            Select Case VariaveisPublicas.stConcilia.tipobaixaestorno
                Case 1
                    wr_registro("descricao") = "ENTRADA " & ls_grupo & " " & ls_pagto
                Case 2
                    wr_registro("descricao") = "ESTORNO " & ls_grupo & " " & ls_pagto
            End Select

            wr_registro("valor") = wn_valor
            wr_registro = Nothing
        Else
            'ja existe o agrupamento
            wr_registro = frmCO_BaixaParcelasArquivo.tbExtrato.Rows(wn_linha)
            wr_registro("valor") += wn_valor
            wr_registro = Nothing
        End If

        incluir_extratobaixaautomatica = True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The flag and date are set even when no statement is posted, so the settlement itself
        ' still proceeds with the chosen date.
        VariaveisPublicas.stConcilia.tipobaixaestornoconfirma = True
        VariaveisPublicas.stConcilia.tipobaixaestornodata = dtInicio.DateTime

        ' "N" empties the caller's table, leaving no statement rows while keeping the
        ' confirmation.
        If optExtrato.EditValue = "N" Then      'não lança extrato
            Select Case VariaveisPublicas.stConcilia.nomeform
                Case "frmConsultaConciliacao"
                    frmConsultaConciliacao.tbExtrato.Rows.Clear()
                Case "frmCO_BaixaParcelasArquivo"
                    frmCO_BaixaParcelasArquivo.tbExtrato.Rows.Clear()
            End Select
        End If

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves tipobaixaestornodata and the caller's tbExtrato as they were after
        ' loading.
        VariaveisPublicas.stConcilia.tipobaixaestornoconfirma = False
        Me.Dispose()
    End Sub
End Class
