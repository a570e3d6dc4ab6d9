''' <summary>
''' Builds a per-store summary of credit sales for a chosen due-date range and shows it in a grid,
''' with an overall delinquency percentage in a label. On load the form restores the grid layout,
''' presets the date range and fetches the store list. The search button pulls a dataset of five
''' tables for the range, from WebServiceLocal or from a SOAP client depending on
''' VariaveisPublicas.wc_tipoacesso. preencher_tabela merges those tables into one row per codloja
''' in DsCrediarioConsulta.geral_crediarioloja and computes the percentages. Printing reads that
''' same table, and the layout buttons save or delete the grid layout under the form name.
''' </summary>
Public Class frmCredGeralLoja

    ''' <summary>
    ''' Store list (codigo, fantasia) bound to LojaBindingSource; carregar_dataset replaces it on
    ''' each call.
    ''' </summary>
    Private tbLojas As New DataTable
    ''' <summary>
    ''' Holds the last search result; preencher_tabela reads its tables by name, so a search must
    ''' fill it first.
    ''' </summary>
    Private dsContratos As New DataSet

    Private Sub frmCredGeralLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Layout is keyed by Me.Name, the same key the save and delete buttons use.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' The default range comes from Rotinas helpers applied to today; the user can change both
        ' dates before searching.
        dtVence1.DateTime = Rotinas.primeiro_dia(Today)
        dtVence2.DateTime = Rotinas.ultimo_dia(Today)

        ' The label stays blank until the first search computes a percentage.
        lblInadimplencia.Text = ""
        ' carregar_dataset has already shown the error, so the form just disposes itself during
        ' Load.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty store table was fetched and bound; returns False after
    ''' showing an error for an empty result or any exception.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLojas.Rows.Clear()
        DsCrediarioConsulta.geral_crediarioloja.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' "D" selects the in-process WebServiceLocal; any other value uses the SOAP client
            ' from Rotinas.criar_obj_web(0), with identical arguments on both paths.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = Rotinas.criar_obj_web(0)
                tbLojas = wsRetaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            End If
            ' The wait indicator is closed here on success and in the Catch on failure, so it
            ' never stays open.
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbLojas) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLojas

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Summary rows are accumulated with +=, so without this clear a second search would add
        ' onto the previous figures.
        DsCrediarioConsulta.geral_crediarioloja.Rows.Clear()
        dsContratos.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsContratos = WebServiceLocal.frmPosicaoGeralCrediario(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = Rotinas.criar_obj_web(0)
                dsContratos = wsRetaguarda.frmPosicaoGeralCrediario(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
            End If
            Rotinas.fechar_aguardando()

            ' A dataset with no tables counts as failure; one lacking any of the five expected
            ' names reaches preencher_tabela, where Tables(name) yields Nothing and the resulting
            ' exception lands in the Catch below.
            If dsContratos.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            preencher_tabela()
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Merges five source tables into one row per codloja. Example: contratopadrao has store 3 with
    ''' qtdcontratos 10 and contratoacordo has store 3 with qtdacordos 2, giving a single store-3
    ''' row with qtdcontratos 10 and qtdcontratosacordo 2. Always returns True; failures surface as
    ''' exceptions to the caller.
    ''' </summary>
    Public Function preencher_tabela() As Boolean
        Dim i, ii, iLinha As Integer

        For i = 0 To dsContratos.Tables("contratopadrao").Rows.Count - 1
            iLinha = -1
            ' Linear search for the first summary row whose codloja equals the source row's,
            ' compared late-bound as Object values.
            For ii = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim wcrediario As DataRow = DsCrediarioConsulta.geral_crediarioloja.Rows(ii)
                If dsContratos.Tables("contratopadrao").Rows(i).Item("codloja") = wcrediario.Item("codloja") Then
                    iLinha = ii
                    Exit For
                End If
                wcrediario = Nothing
            Next
            ' Store not seen yet, so a new row is appended and targeted.
            If iLinha = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                iLinha = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If

            Dim wfornecedor As DataRow
            wfornecedor = DsCrediarioConsulta.geral_crediarioloja.Rows(iLinha)
            ' Rewriting codloja on an existing row stores the same value it already had.
            wfornecedor.Item("codloja") = dsContratos.Tables("contratopadrao").Rows(i).Item("codloja")
            wfornecedor.Item("qtdcontratos") += dsContratos.Tables("contratopadrao").Rows(i).Item("qtdcontratos")
            wfornecedor.Item("valorcompra") += dsContratos.Tables("contratopadrao").Rows(i).Item("valorcompra")
            wfornecedor.Item("valorentrada") += dsContratos.Tables("contratopadrao").Rows(i).Item("valorentrada")
            wfornecedor.Item("valortotal") += dsContratos.Tables("contratopadrao").Rows(i).Item("valortotal")
            wfornecedor = Nothing
        Next

        ' Agreement contracts add into the same valorcompra, valorentrada and valortotal as
        ' standard contracts, so those columns hold combined totals while the counts stay
        ' separate.
        For i = 0 To dsContratos.Tables("contratoacordo").Rows.Count - 1
            iLinha = -1
            For ii = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim wcrediario As DataRow = DsCrediarioConsulta.geral_crediarioloja.Rows(ii)
                If dsContratos.Tables("contratoacordo").Rows(i).Item("codloja") = wcrediario.Item("codloja") Then
                    iLinha = ii
                    Exit For
                End If
                wcrediario = Nothing
            Next
            If iLinha = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                iLinha = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If

            Dim wfornecedor As DataRow
            wfornecedor = DsCrediarioConsulta.geral_crediarioloja.Rows(iLinha)
            wfornecedor.Item("codloja") = dsContratos.Tables("contratoacordo").Rows(i).Item("codloja")
            ' Source column qtdacordos feeds the destination column qtdcontratosacordo.
            wfornecedor.Item("qtdcontratosacordo") += dsContratos.Tables("contratoacordo").Rows(i).Item("qtdacordos")
            wfornecedor.Item("valorcompra") += dsContratos.Tables("contratoacordo").Rows(i).Item("valorcompra")
            wfornecedor.Item("valorentrada") += dsContratos.Tables("contratoacordo").Rows(i).Item("valorentrada")
            wfornecedor.Item("valortotal") += dsContratos.Tables("contratoacordo").Rows(i).Item("valortotal")
            wfornecedor = Nothing
        Next

        ' Installments due in the range: count and value per store, the base of the delinquency
        ' figure.
        For i = 0 To dsContratos.Tables("parcelavenc").Rows.Count - 1
            iLinha = -1
            For ii = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim wcrediario As DataRow = DsCrediarioConsulta.geral_crediarioloja.Rows(ii)
                If dsContratos.Tables("parcelavenc").Rows(i).Item("codloja") = wcrediario.Item("codloja") Then
                    iLinha = ii
                    Exit For
                End If
                wcrediario = Nothing
            Next
            If iLinha = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                iLinha = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If

            Dim wfornecedor As DataRow
            wfornecedor = DsCrediarioConsulta.geral_crediarioloja.Rows(iLinha)
            wfornecedor.Item("codloja") = dsContratos.Tables("parcelavenc").Rows(i).Item("codloja")
            wfornecedor.Item("qtdparcvenc") += dsContratos.Tables("parcelavenc").Rows(i).Item("qtdparcvenc")
            wfornecedor.Item("vlparcvenc") += dsContratos.Tables("parcelavenc").Rows(i).Item("vlparcvenc")
            wfornecedor = Nothing
        Next
        ' Paid installments among those due; the source columns end in "pagas" while the
        ' destination columns do not.
        For i = 0 To dsContratos.Tables("parcelavencpaga").Rows.Count - 1
            iLinha = -1
            For ii = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim wcrediario As DataRow = DsCrediarioConsulta.geral_crediarioloja.Rows(ii)
                If dsContratos.Tables("parcelavencpaga").Rows(i).Item("codloja") = wcrediario.Item("codloja") Then
                    iLinha = ii
                    Exit For
                End If
                wcrediario = Nothing
            Next
            If iLinha = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                iLinha = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If

            Dim wfornecedor As DataRow
            wfornecedor = DsCrediarioConsulta.geral_crediarioloja.Rows(iLinha)
            wfornecedor.Item("codloja") = dsContratos.Tables("parcelavencpaga").Rows(i).Item("codloja")
            wfornecedor.Item("qtdparcvencpaga") += dsContratos.Tables("parcelavencpaga").Rows(i).Item("qtdparcvencpagas")
            wfornecedor.Item("vlparcvencpaga") += dsContratos.Tables("parcelavencpaga").Rows(i).Item("vlparcvencpagas")
            wfornecedor = Nothing
        Next
        ' Paid installments are stored for display only; the percentages below do not use them.
        For i = 0 To dsContratos.Tables("parcelapaga").Rows.Count - 1
            iLinha = -1
            For ii = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim wcrediario As DataRow = DsCrediarioConsulta.geral_crediarioloja.Rows(ii)
                If dsContratos.Tables("parcelapaga").Rows(i).Item("codloja") = wcrediario.Item("codloja") Then
                    iLinha = ii
                    Exit For
                End If
                wcrediario = Nothing
            Next
            If iLinha = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                iLinha = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If

            Dim wfornecedor As DataRow
            wfornecedor = DsCrediarioConsulta.geral_crediarioloja.Rows(iLinha)
            wfornecedor.Item("codloja") = dsContratos.Tables("parcelapaga").Rows(i).Item("codloja")
            wfornecedor.Item("qtdparcpaga") += dsContratos.Tables("parcelapaga").Rows(i).Item("qtdparcpagas")
            wfornecedor.Item("vlparcpaga") += dsContratos.Tables("parcelapaga").Rows(i).Item("vlparcpagas")
            wfornecedor = Nothing
        Next

        ' Single precision is used for the percentage and for both running totals.
        Dim percentInadimp, totalVencer, totalVencerPago As Single
        percentInadimp = 0
        totalVencer = 0
        totalVencerPago = 0

        For i = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            With DsCrediarioConsulta.geral_crediarioloja.Rows(i)
                ' Per store: 0 when paid covers due, which also handles due of 0 without dividing,
                ' else (1 - paid/due) * 100. Example: due 200, paid 150 gives 25.
                If .Item("vlparcvencpaga") >= .Item("vlparcvenc") Then
                    .Item("inadimplencia") = 0
                Else
                    ' With paid 0 this sets 100, and the formula below then writes the same 100
                    ' again.
                    If .Item("vlparcvencpaga") = 0 Then
                        .Item("inadimplencia") = 100
                    Else
                    End If
                    percentInadimp = .Item("vlparcvencpaga") / .Item("vlparcvenc")
                    percentInadimp = 1 - percentInadimp
                    percentInadimp *= 100
                    .Item("inadimplencia") = percentInadimp
                End If
                ' Totals run over every store regardless of which branch set its percentage.
                totalVencer += .Item("vlparcvenc")
                totalVencerPago += .Item("vlparcvencpaga")
            End With
        Next
        percentInadimp = 0
        ' The overall figure uses summed values, so larger stores weigh more. Example: store A due
        ' 100 paid 100 and store B due 300 paid 0 give (1 - 100/400) * 100 = 75, not the 50
        ' average of 0 and 100.
        If totalVencerPago >= totalVencer Then
            percentInadimp = 0
        Else
            If totalVencerPago = 0 Then
                percentInadimp = 100
            Else

            End If
            percentInadimp = totalVencerPago / totalVencer
            percentInadimp = 1 - percentInadimp
            percentInadimp *= 100
        End If

        ' "n2" shows two decimals using the current culture's separators.
        lblInadimplencia.Text = Format(percentInadimp, "n2")

        Return True
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing to print before a search has filled the summary table.
        If DsCrediarioConsulta.geral_crediarioloja.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The report title embeds the range currently in the date pickers, formatted by
        ' Rotinas.format_data.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relatório Geral do Crediário por Loja - Período de " & Rotinas.format_data(dtVence1.DateTime) & " até " & Rotinas.format_data(dtVence2.DateTime), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under Me.Name, the key Load reads from.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under Me.Name.
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
