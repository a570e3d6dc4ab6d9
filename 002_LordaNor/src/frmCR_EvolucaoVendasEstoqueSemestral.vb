''' <summary>
''' Queries a server for six months of sales and stock figures ending at a chosen month and year,
''' and shows them in a grid beside a second series with percentage changes between the two. On
''' load, lookup tables for the filter combos are fetched, either from WebServiceLocal or from a
''' SOAP client, depending on wc_tipoacesso. The filter button sends the checked filters and the
''' month and year, and keeps the returned DataSet in ds. preencher_colunas then builds six rows in
''' DsConsultas.evolucaoestoquevendas and fills them through retornar_linha_tabela,
''' acrescentar_valor and valores_estoque_passado. Those helpers read ds and the month combo, so
''' they only work after a query has returned its tables. Grid layouts are loaded, saved and deleted
''' under the form's name.
''' </summary>
Public Class frmCR_EvolucaoVendasEstoqueSemestral
    ''' <summary>
    ''' These hold the lookup lists bound to the filter combos. carregar_dataset replaces each one
    ''' with the table the server returns, so the instances created here are only used for the first
    ''' Rows.Clear.
    ''' </summary>
    Dim tbGrupo, tbGenero, tbCategoria, tbMarca, tbLoja As New DataTable
    ''' <summary>
    ''' Holds the response of the most recent query. preencher_colunas and valores_estoque_passado
    ''' look up its tables by name.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmCR_EvolucaoVendasEstoqueSemestral_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' A failed load closes the form, because carregar_dataset has already shown the error.
        If carregar_dataset() = False Then Me.Dispose()
    End Sub

    Function carregar_dataset() As Boolean
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbMarca.Rows.Clear()
        tbLoja.Rows.Clear()

        Try
            ' Every path out of the Try closes this waiting indicator, including the Catch.
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                'Acesso Interno
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client comes from criar_obj_web, so the instance created on the line above
                ' is never used for the calls.
                wws = criar_obj_web(0)
                tbGrupo = wws.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = wws.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = wws.dsProduto_categoria(wn_wregcliente)
                tbMarca = wws.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja = wws.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            fechar_aguardando()

            ' All five lists must have rows, because each combo below is preset from Rows(0) of
            ' its table.
            If tb_Vazia(tbGrupo) Or tb_Vazia(tbGenero) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbMarca) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GrupoBindingSource.DataSource = tbGrupo
            GeneroBindingSource.DataSource = tbGenero
            CategoriaBindingSource.DataSource = tbCategoria
            MarcaBindingSource.DataSource = tbMarca
            LojaBindingSource.DataSource = tbLoja

            cmbLoja.EditValue = tbLoja.Rows(0)("codigo")
            cmbGrupo.EditValue = tbGrupo.Rows(0)("codigo")
            cmbGenero.EditValue = tbGenero.Rows(0)("codigo")
            cmbCategoria.EditValue = tbCategoria.Rows(0)("codigo")
            cmbMarca.EditValue = tbMarca.Rows(0)("codigo")

            ' Store and brand start as active filters, while group, genre and category start
            ' disabled. The CheckedChanged handlers keep each combo's Enabled state in step with
            ' its check box afterwards.
            rLoja.Checked = True
            cmbLoja.Enabled = True

            rMarca.Checked = True
            cmbMarca.Enabled = True

            rGrupo.Checked = False
            cmbGrupo.Enabled = False

            rGenero.Checked = False
            cmbGenero.Enabled = False

            rCategoria.Checked = False
            cmbCategoria.Enabled = False

            Dim wn As Integer

            cmbAno.Properties.Items.Clear()
            ' Each step adds the current year minus wn. For a current year Y, the list reads Y+1,
            ' Y, Y-1, Y-2.
            For wn = -1 To 2
                cmbAno.Properties.Items.Add(strzeron((Today.AddYears((wn * -1))).Year, 4))
            Next

            cmbMes.EditValue = strzeron((Today.Month), 2)
            cmbAno.EditValue = strzeron((Today.Year), 4)

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rLoja_CheckedChanged(sender As Object, e As EventArgs) Handles rLoja.CheckedChanged
        cmbLoja.Enabled = rLoja.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cmbGrupo.Enabled = rGrupo.Checked
    End Sub

    Private Sub rGenero_CheckedChanged(sender As Object, e As EventArgs) Handles rGenero.CheckedChanged
        cmbGenero.Enabled = rGenero.Checked
    End Sub

    Private Sub rCategoria_CheckedChanged(sender As Object, e As EventArgs) Handles rCategoria.CheckedChanged
        cmbCategoria.Enabled = rCategoria.Checked
    End Sub

    Private Sub rMarca_CheckedChanged(sender As Object, e As EventArgs) Handles rMarca.CheckedChanged
        cmbMarca.Enabled = rMarca.Checked
    End Sub

    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click
        ' An unchecked filter is sent to the server as 0. A checked one sends its combo's codigo.
        Dim wn_loja As Integer = 0
        Dim wn_marca As Integer = 0
        Dim wn_grupo As Integer = 0
        Dim wn_genero As Integer = 0
        Dim wn_categoria As Integer = 0

        If rLoja.Checked = True Then wn_loja = cmbLoja.EditValue
        If rMarca.Checked = True Then wn_marca = cmbMarca.EditValue
        If rGrupo.Checked = True Then wn_grupo = cmbGrupo.EditValue
        If rGenero.Checked = True Then wn_genero = cmbGenero.EditValue
        If rCategoria.Checked = True Then wn_categoria = cmbCategoria.EditValue

        ' Both the previous response and the previous grid rows are cleared, so a failed query
        ' leaves the grid empty.
        ds.Tables.Clear()
        DsConsultas.evolucaoestoquevendas.Rows.Clear()
        Dim wl_teste As Boolean = False

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                'Acesso Interno
                ds = WebServiceLocal.dsConsultas_EvolucaoEstoqueVendasSemestral(wn_wregcliente, cmbMes.EditValue, cmbAno.EditValue, wn_loja, wn_marca, wn_grupo, wn_genero, wn_categoria)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                ds = wws.dsConsultas_EvolucaoEstoqueVendasSemestral(wn_wregcliente, cmbMes.EditValue, cmbAno.EditValue, wn_loja, wn_marca, wn_grupo, wn_genero, wn_categoria)
            End If

            ' A response with no tables is treated as a failure. Any missing named table or
            ' unexpected value inside preencher_colunas raises an exception, which the Catch below
            ' reports.
            If ds.Tables.Count = 0 Then wl_teste = True
            If Not wl_teste Then preencher_colunas()

            fechar_aguardando()

            If wl_teste = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    Function preencher_colunas() As Boolean
        Dim wn_linha As Integer
        ' The date is built as day/month/year text and parsed with CDate, so it only parses
        ' correctly under a culture that reads dates in that order.
        Dim wc_data As String = "01/" & strzeron(cmbMes.EditValue, 2) & "/" & strzeron(cmbAno.EditValue, 4)
        Dim wd_data As Date = CDate(wc_data)
        ' Row i (0 to 5) gets the month five minus i months before the selected one, so the
        ' selected month is always the last row. For example, month 03 gives rows for months 10,
        ' 11, 12, 1, 2, 3.
        For wn_linha = 1 To 6
            DsConsultas.evolucaoestoquevendas.Rows.Add()
            DsConsultas.evolucaoestoquevendas.Rows(wn_linha - 1)("mes") = Month(wd_data.AddMonths(wn_linha - 6))
        Next

        Dim wn_inde As Integer = -1
        Dim w As Integer

        ' Every "vendas" table row is routed to the grid row of its own month. Because
        ' acrescentar_valor is called with wl_somar False, a later row for the same month
        ' overwrites an earlier value instead of adding to it.
        For w = 0 To ds.Tables("vendas1").Rows.Count - 1
            With ds.Tables("vendas1").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendas2").Rows.Count - 1
            With ds.Tables("vendas2").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendas3").Rows.Count - 1
            With ds.Tables("vendas3").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendas4").Rows.Count - 1
            With ds.Tables("vendas4").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendas5").Rows.Count - 1
            With ds.Tables("vendas5").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendas6").Rows.Count - 1
            With ds.Tables("vendas6").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vatual", False, CSng(.Item("valorvenda")))
            End With
        Next

        ' passado 

        For w = 0 To ds.Tables("vendasp1").Rows.Count - 1
            With ds.Tables("vendasp1").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendasp2").Rows.Count - 1
            With ds.Tables("vendasp2").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendasp3").Rows.Count - 1
            With ds.Tables("vendasp3").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendasp4").Rows.Count - 1
            With ds.Tables("vendasp4").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendasp5").Rows.Count - 1
            With ds.Tables("vendasp5").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        For w = 0 To ds.Tables("vendasp6").Rows.Count - 1
            With ds.Tables("vendasp6").Rows(w)
                wn_inde = retornar_linha_tabela(.Item("mes"))
                acrescentar_valor(wn_inde, "vpassado", False, CSng(.Item("valorvenda")))
            End With
        Next

        ' estoque
        wn_inde = retornar_linha_tabela(cmbMes.EditValue)
        ' The selected month's row, which is always the last row, takes the quantity from
        ' estoqueatual directly. Earlier months are derived from it in valores_estoque_passado.
        acrescentar_valor(wn_inde, "eatual", False, CSng(ds.Tables("estoqueatual").Rows(0)("totalquantidade")))
        ' Offsets 1 to 5 reach back from the last row to the first, so each estoquecc table fills
        ' one earlier month.
        valores_estoque_passado(ds.Tables("estoquecc2"), 1, "eatual")
        valores_estoque_passado(ds.Tables("estoquecc3"), 2, "eatual")
        valores_estoque_passado(ds.Tables("estoquecc4"), 3, "eatual")
        valores_estoque_passado(ds.Tables("estoquecc5"), 4, "eatual")
        valores_estoque_passado(ds.Tables("estoquecc6"), 5, "eatual")

        ' The epassado series starts at offset 0, so all six rows come from the estoqueccpas
        ' tables, including the selected month.
        valores_estoque_passado(ds.Tables("estoqueccpas1"), 0, "epassado")
        valores_estoque_passado(ds.Tables("estoqueccpas2"), 1, "epassado")
        valores_estoque_passado(ds.Tables("estoqueccpas3"), 2, "epassado")
        valores_estoque_passado(ds.Tables("estoqueccpas4"), 3, "epassado")
        valores_estoque_passado(ds.Tables("estoqueccpas5"), 4, "epassado")
        valores_estoque_passado(ds.Tables("estoqueccpas6"), 5, "epassado")

        ' Columns no table filled are still DBNull, and the percentage step below needs numbers.
        For w = 0 To DsConsultas.evolucaoestoquevendas.Rows.Count - 1
            With DsConsultas.evolucaoestoquevendas.Rows(w)
                If IsDBNull(.Item("vpassado")) Then .Item("vpassado") = 0
                If IsDBNull(.Item("vatual")) Then .Item("vatual") = 0
                If IsDBNull(.Item("epassado")) Then .Item("epassado") = 0
                If IsDBNull(.Item("eatual")) Then .Item("eatual") = 0
            End With
        Next

        For w = 0 To DsConsultas.evolucaoestoquevendas.Rows.Count - 1
            With DsConsultas.evolucaoestoquevendas.Rows(w)
                .Item("mesdescricao") = mes_completo(.Item("mes"))

                ' pvenda is the percent change from vpassado to vatual. For example, vatual 150
                ' against vpassado 120 gives 150*100/120 - 100 = 25. A zero base yields 0 instead
                ' of dividing by zero.
                If .Item("vpassado") = 0 Then
                    .Item("pvenda") = 0
                Else
                    .Item("pvenda") = ((.Item("vatual") * 100) / .Item("vpassado")) - 100
                End If

                ' pestoque follows the same formula for eatual against epassado.
                If .Item("epassado") = 0 Then
                    .Item("pestoque") = 0
                Else
                    .Item("pestoque") = ((.Item("eatual") * 100) / .Item("epassado")) - 100
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Stores the current total minus the quantity in tb at the row wn_indice places before the
    ''' selected month. For example, a current total of 500, tb holding 120 and offset 1 put 380
    ''' into the fifth row. Only Rows(0) of each table is read.
    ''' </summary>
    Function valores_estoque_passado(tb As DataTable, wn_indice As Integer, wc_campo As String) As Boolean
        Dim wn_linha As Integer = retornar_linha_tabela(cmbMes.EditValue)
        wn_linha = wn_linha - wn_indice
        ' The current total is converted with CInt, so any fraction is rounded before the
        ' subtraction.
        Dim wn_estoque_atual As Integer = CInt(ds.Tables("estoqueatual").Rows(0)("totalquantidade"))

        With DsConsultas.evolucaoestoquevendas.Rows(wn_linha)
            .Item(wc_campo) = wn_estoque_atual - tb.Rows(0)("totalquantidade")
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns the grid row whose mes equals wn_mes, or -1 when none matches. Passing -1 on to
    ''' acrescentar_valor raises an exception, so a month outside the six rows aborts the fill.
    ''' </summary>
    Function retornar_linha_tabela(wn_mes As Integer) As Integer
        Dim w As Integer
        Dim wn_indice As Integer = -1

        For w = 0 To DsConsultas.evolucaoestoquevendas.Rows.Count - 1
            With DsConsultas.evolucaoestoquevendas.Rows(w)
                If .Item("mes") = wn_mes Then
                    wn_indice = w
                    Exit For
                End If
            End With
        Next

        Return wn_indice
    End Function

    ''' <summary>
    ''' With wl_somar True the value is added to the cell; otherwise it replaces it. Every call in
    ''' this form passes False.
    ''' </summary>
    Function acrescentar_valor(wn_linha As Integer, wc_coluna As String, wl_somar As Boolean, wn_valor As Single) As Boolean

        With DsConsultas.evolucaoestoquevendas.Rows(wn_linha)
            If wl_somar Then
                .Item(wc_coluna) = .Item(wc_coluna) + wn_valor
            Else
                .Item(wc_coluna) = wn_valor
            End If
        End With

        Return True
    End Function

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' The print title carries the selected month and year from the combos, which may differ
        ' from the period last queried if they were changed without filtering again.
        botao_imprimir(GridControl1, GridView1, "Evolução de Vendas/Estoque Semestral - Mês: " & cmbMes.EditValue & "/" & cmbAno.EditValue, False)
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are keyed by Me.Name, the same key used when loading the grid on start.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
