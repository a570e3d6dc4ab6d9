''' <summary>
''' Shows commission and prize figures grouped by store for a chosen period. On load it fetches the
''' store list. The search button then gets a dataset from the server, either through
''' WebServiceLocal when the access type is "D" or through a SOAP client. preencher_tabela_local
''' copies each "consulta" row into DsFinanceito.agrupado_vendedor. While copying, the devolver_*
''' helpers pick figures with or without exchanges according to the store's loja_configcomissao row.
''' finalizar_premios then adds each store's goal percentage, and the grid's column summaries feed
''' the ticket, PA and goal labels. The helpers all read the shared dsConsulta, so it must be loaded
''' before they run.
''' </summary>
Public Class frmComissoesPremiosLoja
    ' prevenir botao close
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' The no-close flag is ORed into the base ClassStyle, so every other style the base form sets
    ''' is kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Replaced wholesale by the table the server returns, not filled row by row.
    ''' </summary>
    Dim tbLoja As New DataTable

    ''' <summary>
    ''' The grid layout is reloaded under the form's Name, the same key used by cmdSalvarLayout and
    ''' cmdExcluirLayout. The date range defaults to the current month as computed by Rotinas.
    ''' </summary>
    Private Sub frmComissoesPremiosLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)

        lblTK.Text = ""
        lblPA.Text = ""
        lblMeta.Text = ""

        ' These option values are sent unchanged to dsComissoesPremiosLoja on every search.
        optVendedor.EditValue = 1
        optCasa.EditValue = False

        ' If the store list cannot be loaded, the form disposes itself during Load, and the user
        ' has already seen an error message.
        If Not carregar_dataset() Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Holds the latest search result. The helper functions read its "consulta",
    ''' "loja_configcomissao" and "metas_loja" tables by name.
    ''' </summary>
    Public dsConsulta As New DataSet

    ''' <summary>
    ''' Returns False after showing a message when the server returns an empty table or any
    ''' exception occurs. Every path that leaves after exibir_aguardando also calls
    ''' fechar_aguardando.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' With direct access the call goes to WebServiceLocal; otherwise it uses the SOAP
            ' client returned by Rotinas.criar_obj_web(0). Both routes call the same method with
            ' the same client key.
            If VariaveisPublicas.wc_tipoacesso = "D" Then ' ACESSO DIRETO
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            Else
                Dim web_Varejo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web_Varejo = Rotinas.criar_obj_web(0)
                tbLoja = web_Varejo.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding happens only after the empty check, so a failed load leaves the binding
            ' source unchanged.
            LojaBindingSource.DataSource = tbLoja

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the search. Clearing agrupado_vendedor first matters, because preencher_tabela_local
    ''' addresses new rows by the same index i as the "consulta" rows.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim bln_mesmomes As Boolean = False
        Dim wn_mesinicio As Integer = dtInicio.DateTime.Month
        Dim wn_anoinicio As Integer = dtInicio.DateTime.Year

        ' Same-month is true only when month and year both match. For example, 03/05 to 28/05 of
        ' one year gives True, while 28/05 to 03/06 gives False. The flag goes to the server as
        ' is.
        If (dtInicio.DateTime.Month = dtFinal.DateTime.Month) And (dtInicio.DateTime.Year = dtFinal.DateTime.Year) Then
            bln_mesmomes = True
        End If

        Dim wd_datainicio As Date = Rotinas.data_sem_hora(dtInicio.DateTime)
        Dim wd_datafim As Date = Rotinas.data_sem_hora(dtFinal.DateTime)
        DsFinanceito.agrupado_vendedor.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then ' ACESSO DIRETO
                dsConsulta = WebServiceLocal.dsComissoesPremiosLoja(VariaveisPublicas.wn_wregcliente, wd_datainicio, wd_datafim, bln_mesmomes, optVendedor.EditValue, optCasa.EditValue)
            Else
                Dim web_Varejo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web_Varejo = Rotinas.criar_obj_web(0)
                dsConsulta = web_Varejo.dsComissoesPremiosLoja(VariaveisPublicas.wn_wregcliente, wd_datainicio, wd_datafim, bln_mesmomes, optVendedor.EditValue, optCasa.EditValue)
            End If
            ' A dataset with no tables stops the search before any of the named tables are read,
            ' which would otherwise fail.
            If dsConsulta.Tables.Count = 0 Then
                Rotinas.fechar_aguardando()
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' The order is required: finalizar_premios reads the "vendas" and "meta" values that
            ' preencher_tabela_local has just written.
            preencher_tabela_local()
            finalizar_premios()
            Rotinas.fechar_aguardando()
            ' The pieces and attendances totals are tested here; when either is zero, both labels show zero.
            If (GridView1.Columns("pecas").SummaryItem.SummaryValue = 0) Or (GridView1.Columns("atendimentos").SummaryItem.SummaryValue = 0) Then
                lblTK.Text = "0,00"
                lblPA.Text = "0"
            Else
                ' The ticket is the summary of sales divided by the summary of attendances. For
                ' example, 10000 / 80 gives 125,00, and 200 pieces / 80 gives a PA of 2,500.
                lblTK.Text = Format(GridView1.Columns("vendas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n2")
                lblPA.Text = Format(GridView1.Columns("pecas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n3")
            End If
            ' The label shows total sales against total goal over all stores, not an average of
            ' the row percentages. For example, 45000 against 60000 gives 75,00.
            If (GridView1.Columns("vendas").SummaryItem.SummaryValue = 0) Or (GridView1.Columns("meta").SummaryItem.SummaryValue = 0) Then
                lblMeta.Text = "0,00"
            Else
                Dim wn_pertual As Single = 0
                wn_pertual = (100 * GridView1.Columns("vendas").SummaryItem.SummaryValue) / GridView1.Columns("meta").SummaryItem.SummaryValue
                wn_pertual = Math.Round(wn_pertual, 2)
                lblMeta.Text = Format(wn_pertual, "n2")
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds one agrupado_vendedor row per "consulta" row, in the same order. Some columns are
    ''' copied directly, and the rest come from the devolver_* helpers, which apply each store's
    ''' configuration.
    ''' </summary>
    Public Function preencher_tabela_local() As Boolean
        Dim wn_comissaopadrao As Single = 0
        If dsConsulta.Tables("loja_configcomissao").Rows.Count <> 0 Then
            wn_comissaopadrao = dsConsulta.Tables("loja_configcomissao").Rows(0)("comissaopadrao")
        End If
        For i = 0 To dsConsulta.Tables("consulta").Rows.Count - 1
            Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(i)
            ' After Rows.Add the new row is at index i, but only because the table was empty when
            ' the loop started.
            DsFinanceito.agrupado_vendedor.Rows.Add()
            DsFinanceito.agrupado_vendedor.Rows(i)("vendas") = devolver_vendas(i, linha("cod_loja"))
            DsFinanceito.agrupado_vendedor.Rows(i)("qtde_total") = linha("qtde_total")
            DsFinanceito.agrupado_vendedor.Rows(i)("qtde_vendas") = linha("qtde_vendas")
            DsFinanceito.agrupado_vendedor.Rows(i)("valor_total") = linha("valor_total")
            DsFinanceito.agrupado_vendedor.Rows(i)("cod_loja") = linha("cod_loja")
            DsFinanceito.agrupado_vendedor.Rows(i)("valor_PA") = devolver_pa(i, linha("cod_loja"))
            ' The average ticket is computed from the "vendas" value already stored in this row,
            ' so "vendas" must be assigned first.
            DsFinanceito.agrupado_vendedor.Rows(i)("valor_TM") = devolver_tm(i, DsFinanceito.agrupado_vendedor.Rows(i)("vendas"), linha("cod_loja"))
            DsFinanceito.agrupado_vendedor.Rows(i)("meta") = devolver_meta_loja(linha("cod_loja"))
            DsFinanceito.agrupado_vendedor.Rows(i)("qtde_totalsemtroca") = linha("qtde_totalsemtroca")
            DsFinanceito.agrupado_vendedor.Rows(i)("qtde_vendassemtroca") = linha("qtde_vendassemtroca")
            DsFinanceito.agrupado_vendedor.Rows(i)("pecas") = devolver_pecas(i, linha("cod_loja"))
            DsFinanceito.agrupado_vendedor.Rows(i)("atendimentos") = devolver_atendimentos(i, linha("cod_loja"))
            DsFinanceito.agrupado_vendedor.Rows(i)("valor_basecalculo") = linha("valor_basecalculo")
            DsFinanceito.agrupado_vendedor.Rows(i)("desconto_total") = linha("desconto_total")
            ' Set to zero here and filled in later by finalizar_premios.
            DsFinanceito.agrupado_vendedor.Rows(i)("percentualmeta") = 0
            linha = Nothing
        Next
        ' AcceptChanges marks all the new rows as unchanged.
        DsFinanceito.agrupado_vendedor.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Computes each row's goal percentage as 100 × vendas / meta, rounded to 2 places. For
    ''' example, 12000 against 16000 gives 75. A goal of zero leaves 0 instead of dividing.
    ''' </summary>
    Public Function finalizar_premios() As Boolean
        Dim wn_percentual As Single = 0
        For i = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            Dim linha As DataRow = DsFinanceito.agrupado_vendedor.Rows(i)
            wn_percentual = 0
            If linha("meta") <> 0 Then
                wn_percentual = (100 * linha("vendas")) / linha("meta")
                wn_percentual = Math.Round(wn_percentual, 2)
            End If
            linha("percentualmeta") = wn_percentual
            linha = Nothing
        Next

        Return True
    End Function

    ''' <summary>
    ''' Every devolver_* helper first finds the first loja_configcomissao row whose cod_loja
    ''' matches. -1 means the store has no configuration, and the figures that include exchanges are
    ''' used.
    ''' </summary>
    Public Function devolver_vendas(wlinha As Integer, wn_codloja As Integer) As Single
        Dim ws_retorno As Single = 0
        Dim p = 0
        Dim wn_linhaconfig As Integer = -1
        For p = 0 To dsConsulta.Tables("loja_configcomissao").Rows.Count - 1
            If dsConsulta.Tables("loja_configcomissao").Rows(p)("cod_loja") = wn_codloja Then
                wn_linhaconfig = p
                Exit For
            End If
        Next
        Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(wlinha)
        If wn_linhaconfig = -1 Then ' nao achou parametros fixa o padrao
            'devolver vendas
            If linha("valor_total") <> 0 Then ' se tem venda
                ws_retorno = linha("valor_total")
            End If
        Else ' achou parâmetro coloca apropriado
            ' Here a calc_base of 1 selects valor_total, and any other value selects
            ' valor_basecalculo. In the other helpers, 1 selects the sem-troca figures.
            If dsConsulta.Tables("loja_configcomissao").Rows(wn_linhaconfig)("calc_base") = 1 Then ' somando trocas
                If linha("valor_total") <> 0 Then ' se tem venda
                    ws_retorno = linha("valor_total")
                End If
            Else ' nao somando trocas 
                If linha("valor_basecalculo") <> 0 Then ' se tem venda
                    ws_retorno = linha("valor_basecalculo")
                End If
            End If
        End If
        linha = Nothing
        ws_retorno = Math.Round(ws_retorno, 2)
        Return ws_retorno
    End Function

    ''' <summary>
    ''' PA is pieces per sale, rounded to 2 places. For example, 30 pieces over 12 sales gives 2.5.
    ''' A zero divisor leaves 0.
    ''' </summary>
    Public Function devolver_pa(wlinha As Integer, wn_codloja As Integer) As Single
        Dim ws_retorno As Single = 0
        Dim p = 0
        Dim wn_linhaconfig As Integer = -1
        For p = 0 To dsConsulta.Tables("loja_configcomissao").Rows.Count - 1
            If dsConsulta.Tables("loja_configcomissao").Rows(p)("cod_loja") = wn_codloja Then
                wn_linhaconfig = p
                Exit For
            End If
        Next

        Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(wlinha)
        If wn_linhaconfig = -1 Then ' nao achou parametros fixa o padrao
            If linha("qtde_vendas") <> 0 Then
                ws_retorno = linha("qtde_total") / linha("qtde_vendas")
            End If
        Else
            ' A calc_pa of 1 uses the counts without exchanges; otherwise both counts include
            ' them.
            If dsConsulta.Tables("loja_configcomissao").Rows(wn_linhaconfig)("calc_pa") = 1 Then ' nao somando trocas
                If linha("qtde_vendassemtroca") <> 0 Then
                    ws_retorno = linha("qtde_totalsemtroca") / linha("qtde_vendassemtroca")
                End If
            Else
                If linha("qtde_vendas") <> 0 Then
                    ws_retorno = linha("qtde_total") / linha("qtde_vendas")
                End If
            End If
        End If
        linha = Nothing
        ws_retorno = Math.Round(ws_retorno, 2)
        Return ws_retorno
    End Function

    ''' <summary>
    ''' The average ticket is the sales value passed in, divided by the sale count chosen by
    ''' calc_tm. For example, 1500 over 12 sales gives 125. With no sales the result is 0.
    ''' </summary>
    Public Function devolver_tm(wlinha As Integer, wn_valorvendas As Single, wn_codloja As Integer) As Single
        Dim ws_retorno As Single = 0
        Dim p = 0
        Dim wn_linhaconfig As Integer = -1
        For p = 0 To dsConsulta.Tables("loja_configcomissao").Rows.Count - 1
            If dsConsulta.Tables("loja_configcomissao").Rows(p)("cod_loja") = wn_codloja Then
                wn_linhaconfig = p
                Exit For
            End If
        Next
        Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(wlinha)
        If wn_linhaconfig = -1 Then
            If linha("qtde_vendas") <> 0 Then
                ws_retorno = wn_valorvendas / linha("qtde_vendas")
            End If
        Else
            If dsConsulta.Tables("loja_configcomissao").Rows(wn_linhaconfig)("calc_tm") = 1 Then ' nao somando trocas
                If linha("qtde_vendassemtroca") <> 0 Then
                    ws_retorno = wn_valorvendas / linha("qtde_vendassemtroca")
                End If
            Else
                If linha("qtde_vendas") <> 0 Then
                    ws_retorno = wn_valorvendas / linha("qtde_vendas")
                End If
            End If
        End If
        linha = Nothing
        ws_retorno = Math.Round(ws_retorno, 2)
        Return ws_retorno
    End Function

    ''' <summary>
    ''' Gives the piece count, without exchanges when calc_pecas is 1. With no configuration row it
    ''' falls back to qtde_total.
    ''' </summary>
    Public Function devolver_pecas(wlinha As Integer, wn_codloja As Integer) As Single
        Dim ws_retorno As Single = 0
        Dim p = 0
        Dim wn_linhaconfig As Integer = -1
        For p = 0 To dsConsulta.Tables("loja_configcomissao").Rows.Count - 1
            If dsConsulta.Tables("loja_configcomissao").Rows(p)("cod_loja") = wn_codloja Then
                wn_linhaconfig = p
                Exit For
            End If
        Next
        Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(wlinha)
        If wn_linhaconfig = -1 Then
            If linha("qtde_total") <> 0 Then
                ws_retorno = linha("qtde_total")
            End If
        Else
            If dsConsulta.Tables("loja_configcomissao").Rows(wn_linhaconfig)("calc_pecas") = 1 Then ' nao somando trocas
                If linha("qtde_totalsemtroca") <> 0 Then
                    ws_retorno = linha("qtde_totalsemtroca")
                End If
            Else
                If linha("qtde_total") <> 0 Then
                    ws_retorno = linha("qtde_total")
                End If
            End If
        End If
        linha = Nothing
        ws_retorno = Math.Round(ws_retorno, 2)
        Return ws_retorno
    End Function

    ''' <summary>
    ''' Gives the attendance count, taken from the number of sales. When calc_atende is 1 it uses
    ''' the count without exchanges.
    ''' </summary>
    Public Function devolver_atendimentos(wlinha As Integer, wn_codloja As Integer) As Single
        Dim ws_retorno As Single = 0
        Dim p = 0
        Dim wn_linhaconfig As Integer = -1
        For p = 0 To dsConsulta.Tables("loja_configcomissao").Rows.Count - 1
            If dsConsulta.Tables("loja_configcomissao").Rows(p)("cod_loja") = wn_codloja Then
                wn_linhaconfig = p
                Exit For
            End If
        Next

        Dim linha As DataRow = dsConsulta.Tables("consulta").Rows(wlinha)
        If wn_linhaconfig = -1 Then ' nao achou parametros fixa o padrao
            If linha("qtde_vendas") <> 0 Then
                ws_retorno = linha("qtde_vendas")
            End If
        Else
            If dsConsulta.Tables("loja_configcomissao").Rows(wn_linhaconfig)("calc_atende") = 1 Then ' nao somando trocas
                If linha("qtde_vendassemtroca") <> 0 Then
                    ws_retorno = linha("qtde_vendassemtroca")
                End If
            Else
                If linha("qtde_vendas") <> 0 Then
                    ws_retorno = linha("qtde_vendas")
                End If
            End If
        End If
        linha = Nothing
        ws_retorno = Math.Round(ws_retorno, 2)
        Return ws_retorno
    End Function

    ''' <summary>
    ''' Returns the first matching store goal. A missing store or a null meta_loja yields 0, which
    ''' finalizar_premios and the label code treat as "no goal".
    ''' </summary>
    Public Function devolver_meta_loja(wn_codloja As Integer) As Double
        Dim wn_retorno As Double = 0
        Dim i As Integer
        For i = 0 To dsConsulta.Tables("metas_loja").Rows.Count - 1
            Dim row As DataRow = dsConsulta.Tables("metas_loja").Rows(i)
            If row("cod_loja") = wn_codloja Then
                If IsDBNull(row("meta_loja")) Then
                    wn_retorno = 0
                Else
                    wn_retorno = row("meta_loja")
                End If
                Exit For
            End If
            row = Nothing
        Next

        Return wn_retorno
    End Function


#Region "SEPARADOR TOTALMENTE SEU CONHEÇA CÓDIGOS IMPRESSÃO"
    ''' <summary>
    ''' The print title includes the selected period, formatted by Rotinas.format_data.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões e Prêmios - Agrupado por Loja - Período de " & Rotinas.format_data(dtInicio.DateTime) & " até " & Rotinas.format_data(dtFinal.DateTime), True)
    End Sub

    ''' <summary>
    ''' With the title-bar close button suppressed, this link is the form's way out. Disposing
    ''' closes the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' The layout is saved under the form's Name, the key Load uses to restore it.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
