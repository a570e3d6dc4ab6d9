' Builds a yearly sales comparison per store, with one column for each of twelve months. The load
' handler fills the year and month pickers and calls carregar_dataset, which loads the store,
' brand, category, group and genre tables from WebServiceLocal or from the SOAP client and binds
' them to the filter combos. SimpleButton5_Click sends the chosen month, year and filters to
' dsCR_vendasloja_comparativo_anual. It then captions the twelve columns through cabec_grid and
' copies the "lojas" and "vendas" tables into DsCR.comparativo_anual. Last, somatoria_geral turns
' empty months into zeros and computes each row's total.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar

Public Class frmCR_LojasAno
    ''' <summary>
    ''' These five lookup tables are cleared and then replaced each time carregar_dataset runs, and
    ''' the binding sources point at the replacement tables.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    Dim tbMarca As New DataTable
    Dim tbCategoria As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbGenero As New DataTable

    Private Sub frmCR_LojasAno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wn_i As Integer

        cmbAno.Properties.Items.Clear()
        ' Adds seven years, from the current year back to six years ago, each formatted by
        ' strzeron with width 4 so the entries match the value set on cmbAno below.
        For wn_i = 0 To 6
            cmbAno.Properties.Items.Add(strzeron((Today.AddYears(wn_i * -1).Year), 4))
        Next
        cmbMes.EditValue = strzeron(Today.Month, 2)
        cmbAno.EditValue = strzeron(Today.Year, 4)

        DsCR.comparativo_anual.Rows.Clear()
        ' If the lookup tables cannot be loaded, the form disposes itself, so it never stays open
        ' with unbound filter combos.
        If Not carregar_dataset() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns False after reporting through erro_comum if a call throws or if any of the five
    ''' tables comes back empty. Returns True once the combos are bound and reset.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        tbMarca.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()

        Try
            exibir_aguardando()
            ' An access type of "D" uses WebServiceLocal. Any other value goes through the SOAP
            ' client that criar_obj_web(0) returns, which is called with the same five requests.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "marca", "descricao")
                tbCategoria = WebServiceLocal.dsProduto_categoria(VariaveisPublicas.wn_wregcliente)
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "genero", "descricao")
            Else
                Dim ws_servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico = criar_obj_web(0)
                tbLoja_resumo = ws_servico.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
                tbMarca = ws_servico.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "marca", "descricao")
                tbCategoria = ws_servico.dsProduto_categoria(VariaveisPublicas.wn_wregcliente)
                tbGrupo = ws_servico.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
                tbGenero = ws_servico.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "genero", "descricao")
            End If
            fechar_aguardando()
            ' Closing the waiting indicator first means it is already gone when this check fails.
            ' The check also guarantees that Rows(0) exists in every table read below.
            If tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbMarca) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbGenero) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaresumoBindingSource.DataSource = tbLoja_resumo
            MarcaBindingSource.DataSource = tbMarca
            CategoriaBindingSource.DataSource = tbCategoria
            GrupoBindingSource.DataSource = tbGrupo
            GeneroBindingSource.DataSource = tbGenero
            ' Each combo starts at its table's first code. A combo value is only sent as a filter
            ' when its option is 1.
            cmbMarca.EditValue = tbMarca.Rows(0).Item("codigo")
            cmbCategoria.EditValue = tbCategoria.Rows(0).Item("codigo")
            cmbGrupo.EditValue = tbGrupo.Rows(0).Item("codigo")
            cmbGenero.EditValue = tbGenero.Rows(0).Item("codigo")
            ' Option 2 means no filter, so the combos start disabled to match what the option
            ' handlers would set.
            optMarca.EditValue = 2
            optGrupo.EditValue = 2
            optGenero.EditValue = 2
            optCategoria.EditValue = 2

            cmbMarca.Enabled = False
            cmbCategoria.Enabled = False
            cmbGrupo.Enabled = False
            cmbGenero.Enabled = False

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim ds_dados As DataSet = New DataSet
        ' Month and year come from the combo text through implicit Integer conversion, so
        ' non-numeric text throws here, outside the Try.
        Dim wn_mes As Integer = cmbMes.Text
        Dim wn_ano As Integer = cmbAno.Text
        Dim wn_loja As Integer
        Dim wn_cont_lin As Integer
        Dim wn_cont_col As Integer
        Dim wn_pos As Integer
        Dim wn_loja_atual As Integer
        Dim wn_inicial As Integer
        Dim wc_msg As String
        Dim wn_marca As Integer = 0
        Dim wn_grupo As Integer = 0
        Dim wn_genero As Integer = 0
        Dim wn_categoria As Integer = 0

        DsCR.comparativo_anual.Rows.Clear()
        ' A filter left at 0 is sent for every option that is not 1.
        If optMarca.EditValue = 1 Then
            wn_marca = cmbMarca.EditValue
        End If
        If optGrupo.EditValue = 1 Then
            wn_grupo = cmbGrupo.EditValue
        End If
        If optGenero.EditValue = 1 Then
            wn_genero = cmbGenero.EditValue
        End If
        If optCategoria.EditValue = 1 Then
            wn_categoria = cmbCategoria.EditValue
        End If

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds_dados = WebServiceLocal.dsCR_vendasloja_comparativo_anual(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano, wn_marca, wn_grupo, wn_genero, wn_categoria)
            Else
                Dim ws_servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_servico = criar_obj_web(0)
                ds_dados = ws_servico.dsCR_vendasloja_comparativo_anual(VariaveisPublicas.wn_wregcliente, wn_mes, wn_ano, wn_marca, wn_grupo, wn_genero, wn_categoria)
            End If
            fechar_aguardando()
            ' A result with no tables stops the report, leaving the grid empty after the clear
            ' above.
            If ds_dados.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
        '
        ' monta cabeçalho
        '
        Dim wd_data_cabec As Date
        ' Moves back one year and forward one month from the chosen month, so the twelve columns
        ' end at the chosen month. For example, month 3 of 2024 gives 01/03/2024, then 01/03/2023,
        ' then 01/04/2023, so base0 is April 2023 and base11 is March 2024.
        wd_data_cabec = CDate("01/" & strzeron(wn_mes, 2) & "/" & strzeron(wn_ano, 4))
        wd_data_cabec = wd_data_cabec.AddYears(-1)
        wd_data_cabec = wd_data_cabec.AddMonths(1)
        wn_mes = wd_data_cabec.Month
        wn_ano = wd_data_cabec.Year

        ' These two variables are passed ByRef, so each cabec_grid call moves them on by one month
        ' and the next column gets the following month. wn_loja_atual holds the year here.
        wn_inicial = wn_mes
        wn_loja_atual = wn_ano
        cabec_grid("base0", wn_inicial, wn_loja_atual)
        cabec_grid("base1", wn_inicial, wn_loja_atual)
        cabec_grid("base2", wn_inicial, wn_loja_atual)
        cabec_grid("base3", wn_inicial, wn_loja_atual)
        cabec_grid("base4", wn_inicial, wn_loja_atual)
        cabec_grid("base5", wn_inicial, wn_loja_atual)
        cabec_grid("base6", wn_inicial, wn_loja_atual)
        cabec_grid("base7", wn_inicial, wn_loja_atual)
        cabec_grid("base8", wn_inicial, wn_loja_atual)
        cabec_grid("base9", wn_inicial, wn_loja_atual)
        cabec_grid("base10", wn_inicial, wn_loja_atual)
        cabec_grid("base11", wn_inicial, wn_loja_atual)
        '
        ' carrega dados
        '
        Try
            ' Because the table was cleared at the start, row wn_cont_lin is the row just added.
            ' Only base0 to base5 are set here, and somatoria_geral later fills the remaining
            ' DBNull months with zero.
            For wn_cont_lin = 0 To ds_dados.Tables("lojas").Rows.Count - 1
                DsCR.comparativo_anual.Rows.Add()
                With DsCR.comparativo_anual.Rows(wn_cont_lin)
                    .Item("cod_loja") = ds_dados.Tables("lojas").Rows(wn_cont_lin).Item("codigo")
                    .Item("base0") = 0
                    .Item("base1") = 0
                    .Item("base2") = 0
                    .Item("base3") = 0
                    .Item("base4") = 0
                    .Item("base5") = 0
                End With
            Next

            ' Each sale is matched to its store row by a linear search on cod_loja. A store that
            ' is missing from "lojas" gets a new row at the end.
            For wn_cont_lin = 0 To ds_dados.Tables("vendas").Rows.Count - 1
                wn_pos = -1
                For wn_cont_col = 0 To DsCR.comparativo_anual.Rows.Count - 1
                    With DsCR.comparativo_anual.Rows(wn_cont_col)
                        If ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("cod_loja") = .Item("cod_loja") Then
                            wn_pos = wn_cont_col
                            Exit For
                        End If
                    End With
                Next
                If wn_pos = -1 Then
                    DsCR.comparativo_anual.Rows.Add()
                    With DsCR.comparativo_anual.Rows(DsCR.comparativo_anual.Rows.Count - 1)
                        .Item("cod_loja") = ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("cod_loja")
                        ' The value goes to the column at ordinal indice + 1, which relies on the
                        ' table's column order. For example, indice 0 writes ordinal 1. A second
                        ' sale with the same store and indice overwrites the first value instead
                        ' of adding to it.
                        .Item(ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("indice") + 1) = ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("valor")
                    End With
                Else
                    DsCR.comparativo_anual.Rows(wn_pos).Item(ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("indice") + 1) = ds_dados.Tables("vendas").Rows(wn_cont_lin).Item("valor")
                End If
            Next
            ' Runs after every sale is placed, so the totals include the rows added for stores
            ' that are missing from "lojas".
            somatoria_geral()
            ComparativoanualBindingSource.EndEdit()
        Catch ex As Exception
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The first pass makes all twelve month columns non-null so the sums below can add them.
    ''' AcceptChanges after each pass marks the rows as unchanged. The function always returns True.
    ''' </summary>
    Public Function somatoria_geral() As Boolean
        Dim wn_cont_lin As Integer
        For wn_cont_lin = 0 To DsCR.comparativo_anual.Rows.Count - 1
            With DsCR.comparativo_anual.Rows(wn_cont_lin)
                If IsDBNull(.Item("base0")) Then .Item("base0") = 0
                If IsDBNull(.Item("base1")) Then .Item("base1") = 0
                If IsDBNull(.Item("base2")) Then .Item("base2") = 0
                If IsDBNull(.Item("base3")) Then .Item("base3") = 0
                If IsDBNull(.Item("base4")) Then .Item("base4") = 0
                If IsDBNull(.Item("base5")) Then .Item("base5") = 0
                If IsDBNull(.Item("base6")) Then .Item("base6") = 0
                If IsDBNull(.Item("base7")) Then .Item("base7") = 0
                If IsDBNull(.Item("base8")) Then .Item("base8") = 0
                If IsDBNull(.Item("base9")) Then .Item("base9") = 0
                If IsDBNull(.Item("base10")) Then .Item("base10") = 0
                If IsDBNull(.Item("base11")) Then .Item("base11") = 0
            End With
        Next
        DsCR.comparativo_anual.AcceptChanges()

        For wn_cont_lin = 0 To DsCR.comparativo_anual.Rows.Count - 1
            With DsCR.comparativo_anual.Rows(wn_cont_lin)
                ' The total is reset to 0 before the additions, so running the report again does
                ' not add onto an old total.
                .Item("total") = 0
                .Item("total") += .Item("base0")
                .Item("total") += .Item("base1")
                .Item("total") += .Item("base2")
                .Item("total") += .Item("base3")
                .Item("total") += .Item("base4")
                .Item("total") += .Item("base5")
                .Item("total") += .Item("base6")
                .Item("total") += .Item("base7")
                .Item("total") += .Item("base8")
                .Item("total") += .Item("base9")
                .Item("total") += .Item("base10")
                .Item("total") += .Item("base11")
            End With
        Next
        DsCR.comparativo_anual.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Captions the column named by wc_campo as mes_abreviado of the month, a slash and the year
    ''' through strzeron width 4. It then moves the caller's month and year on by one, wrapping from
    ''' 12 to January of the next year. For example, 12/2023 becomes 1/2024.
    ''' </summary>
    Public Function cabec_grid(wc_campo As String, ByRef wn_mes As Integer, ByRef wn_ano As Integer) As Boolean
        GridView4.Columns(wc_campo).Caption = mes_abreviado(wn_mes) & "/" & strzeron(wn_ano, 4)
        If wn_mes = 12 Then
            wn_mes = 1
            wn_ano = wn_ano + 1
        Else
            wn_mes += 1
        End If
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently shown, including the captions from the last report run.
        botao_imprimir(GridControl4, GridView4, "Comparativo Anual de Vendas por Loja", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Option 1 means filter by the chosen value, so the combo is enabled only then. The same rule
    ''' applies to the group, genre and category options below.
    ''' </summary>
    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        cmbMarca.Enabled = IIf(optMarca.EditValue = 1, True, False)
    End Sub

    Private Sub optGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGrupo.SelectedIndexChanged
        cmbGrupo.Enabled = IIf(optGrupo.EditValue = 1, True, False)
    End Sub

    Private Sub optGenero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGenero.SelectedIndexChanged
        cmbGenero.Enabled = IIf(optGenero.EditValue = 1, True, False)
    End Sub

    Private Sub optCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        cmbCategoria.Enabled = IIf(optCategoria.EditValue = 1, True, False)
    End Sub
End Class
