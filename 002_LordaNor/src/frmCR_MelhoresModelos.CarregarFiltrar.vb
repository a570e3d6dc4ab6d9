' Shows a ranking of top-selling models over a date range, optionally limited to one brand and one
' store. On load, brand and store lookup tables are fetched, either by direct calls when the
' access type is "D" or through the SOAP service. The last-used filters are then restored from the
' space-separated settings string stLocal.melhoresmodelos, or defaults are applied. The query
' button uses the same direct-or-remote split, adds per-row derived columns, binds the grid,
' computes averages from the grid summaries and writes the filters back to that string. The
' navigation links copy the focused row's model fields into the shared stModelo structure before
' opening another dialog.
Imports DevExpress.XtraGrid.Columns
Partial Public Class frmCR_MelhoresModelos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Keeps the base creation parameters and ORs the CP_NOCLOSE_BUTTON flag into the window class
    ''' style.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCR_MelhoresModelos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid layout is loaded first; if the lookup tables then fail to load, the form
        ' disposes itself without applying any filters.
        Call carregar_layout_grid(Me.GridView1, Me.Name)

        tbMelhores_modelos.Rows.Clear()
        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            ' An empty settings string means no query has been saved yet, so fixed defaults are
            ' used: last month up to today, top 25, descending order.
            If stLocal.melhoresmodelos = "" Then

                Me.RadioGroup1.EditValue = 2 ' Marca
                Me.RadioGroup2.EditValue = 1 ' Quantidade
                Me.RadioGroup3.EditValue = 2 ' Loja vendedora

                Me.optOrdem.EditValue = 1 ' Decrescente

                Me.LookUpEdit1.Enabled = False
                Me.LookUpEdit2.Enabled = False

                Me.SpinEdit1.Value = 25 ' TOP

                Me.dtInicio.DateTime = Today.AddMonths(-1)
                Me.dtFinal.DateTime = Today
                wl_coragrupada = False
            Else
                Dim lPos As Integer = 0

                ' Fields are read by position in the order SimpleButton5_Click writes them: 1
                ' start, 2 end, 3 RadioGroup1, 4 LookUpEdit1, 5 RadioGroup3, 6 LookUpEdit2, 7
                ' RadioGroup2, 8 SpinEdit1, 9 optOrdem.
                lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 3))
                Me.RadioGroup1.EditValue = lPos
                If lPos = 1 Then
                    Me.LookUpEdit1.Enabled = True
                    ' The saved brand code is restored only when option 1 was chosen; otherwise
                    ' the lookup keeps the first row set by carregar_dataset.
                    lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 4))
                    Me.LookUpEdit1.EditValue = lPos
                Else
                    Me.LookUpEdit1.Enabled = False
                End If

                lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 7))
                Me.RadioGroup2.EditValue = lPos
                If lPos = 1 Then
                    ' Option 1 (quantity) clears the grouped-colour flag, and any other value sets
                    ' it; the same rule is applied again after each query.
                    wl_coragrupada = False
                Else
                    wl_coragrupada = True
                End If

                lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 5))
                Me.RadioGroup3.EditValue = lPos
                If lPos = 1 Then
                    Me.LookUpEdit2.Enabled = True
                    lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 6))
                    Me.LookUpEdit2.EditValue = lPos
                Else
                    Me.LookUpEdit2.Enabled = False
                End If

                lPos = Val(parte_variavel_config(stLocal.melhoresmodelos, 9))
                Me.optOrdem.EditValue = lPos

                Me.SpinEdit1.Value = Val(parte_variavel_config(stLocal.melhoresmodelos, 8))

                ' The dates are converted implicitly from the text that format_data produced when
                ' saving, so both routines must agree on the format.
                Me.dtInicio.DateTime = parte_variavel_config(stLocal.melhoresmodelos, 1)
                Me.dtFinal.DateTime = parte_variavel_config(stLocal.melhoresmodelos, 2)
            End If

            Me.lblMediaCusto.Text = ""
            Me.lblMediaVenda.Text = ""
            Me.lblMarkupMedio.Text = ""
        End If
    End Sub
    Private Sub GroupControl47_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl47.CustomButtonClick
        ' The shared stPegaData structure carries the range into and out of the picker, and
        ' confirma is reset so that a cancelled dialog leaves both dates unchanged.
        stPegaData.inicio = Me.dtInicio.DateTime
        stPegaData.final = Me.dtFinal.DateTime
        stPegaData.confirma = False
        ' The default instance is disposed before ShowDialog so that each opening starts from a
        ' fresh form.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            Me.dtInicio.DateTime = stPegaData.inicio
            Me.dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Returns False when either lookup table is empty or any call throws; on success it binds both
    ''' lookups and selects their first rows.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarca = carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is replaced by the one that criar_obj_web returns.
                wss = criar_obj_web(0)
                tbMarca = wss.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = wss.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()

            ' The empty check here guarantees that Rows(0) below exists.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                carregar_dataset = False
                Exit Function
            End If

            MarcaBindingSource.DataSource = tbMarca
            LojaBindingSource.DataSource = tbLoja_resumo

            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")

            carregar_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wp_loja As Integer = 0
        Dim wf_loja As Integer = 9999

        ' Option 1 filters by the store chosen in LookUpEdit2; any other option leaves wp_loja at
        ' 0 for the query.
        If Me.RadioGroup3.EditValue = 1 Then
            wp_loja = Me.LookUpEdit2.EditValue
            wf_loja = Me.LookUpEdit2.EditValue
        End If

        Dim wp_marca As Integer = 0

        ' The brand code passed to the query stays 0 unless option 1 is selected.
        If Me.RadioGroup1.EditValue = 1 Then
            wp_marca = Me.LookUpEdit1.EditValue
        End If

        ' The time of day is stripped so that the query range runs from whole day to whole day.
        Dim wdt_Inicio As Date = data_sem_hora(Me.dtInicio.DateTime)
        Dim wdt_Final As Date = data_sem_hora(Me.dtFinal.DateTime)

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMelhores_modelos = dsCR_melhores_modelos_todos_filtros(wn_wregcliente, Convert.ToInt32(Me.SpinEdit1.Value), wdt_Inicio, wdt_Final, wp_loja, wp_marca, Me.optOrdem.EditValue, Me.RadioGroup2.EditValue)
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                tbMelhores_modelos = wss.dsCR_melhores_modelos_todos_filtros(wn_wregcliente, Convert.ToInt32(Me.SpinEdit1.Value), wdt_Inicio, wdt_Final, wp_loja, wp_marca, Me.optOrdem.EditValue, Me.RadioGroup2.EditValue)
            End If
            fechar_aguardando()

            If tb_Vazia(tbMelhores_modelos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            Select Case Me.RadioGroup2.EditValue
                Case 1 ' Quantidade
                    wl_coragrupada = False
                Case 2 ' Cor Agrupada
                    wl_coragrupada = True
            End Select

            ' The day count is inclusive: 1st to 30th gives a DateDiff of 29, plus 1 = 30 days.
            Dim wn_DiasPeriodo As Integer = DateDiff(DateInterval.Day, Me.dtInicio.DateTime, Me.dtFinal.DateTime)
            wn_DiasPeriodo += 1

            Dim i As Integer
            Dim wr_Dados_No_Periodo As Single
            Dim Dr As DataRow

            ' When the end date is before the start date the count is 0 or less, and dias_acabar
            ' is left as the query returned it.
            If wn_DiasPeriodo > 0 Then
                For i = 0 To (tbMelhores_modelos.Rows.Count - 1)
                    Dr = tbMelhores_modelos.Rows(i)
                    If Dr.Item("total_qtde") > 0 Then
                        ' Days until stock runs out = stock divided by average daily sales. For
                        ' example, 60 sold in 30 days is 2 a day, and 45 in stock / 2 = 22.5,
                        ' which Math.Round rounds to even: 22.
                        wr_Dados_No_Periodo = (Dr.Item("total_qtde") / wn_DiasPeriodo)
                        wr_Dados_No_Periodo = (Dr.Item("total_estoque") / wr_Dados_No_Periodo)
                        Dr.Item("dias_acabar") = Math.Round(wr_Dados_No_Periodo, 0)
                    Else
                        ' Rows with no sales get 0 instead of dividing by zero.
                        Dr.Item("dias_acabar") = 0
                    End If
                    Dr = Nothing
                Next
                tbMelhores_modelos.AcceptChanges()
            End If

            tbMelhores_modelos.Columns.Add("mesano", GetType(String))
            For i = 0 To (tbMelhores_modelos.Rows.Count - 1)
                Dr = tbMelhores_modelos.Rows(i)
                ' "VAZIO" stays in the column when the last receipt date is null or not a valid
                ' date.
                Dr.Item("mesano") = "VAZIO"
                If IsDBNull(Dr.Item("dtrecebeult")) = False Then
                    If IsDate(Dr.Item("dtrecebeult")) Then
                        Dr.Item("mesano") = retorna_mes_ano(CDate(Dr.Item("dtrecebeult")), True, True)
                    End If
                End If
                ' numerolinha is a 1-based rank that follows the row order returned by the query.
                Dr.Item("numerolinha") = i + 1
                Dr = Nothing
            Next
            tbMelhores_modelos.AcceptChanges()

            ' The table is bound before the averages are calculated because they read the grid's
            ' column summaries, not the table.
            MelhoresmodelosBindingSource.DataSource = tbMelhores_modelos

            If Me.GridView1.Columns("total_qtde").SummaryItem.SummaryValue = 0 Then
                Me.lblMediaCusto.Text = "0,00"
            Else
                ' Average cost is total cost / total quantity, for example 1000 / 50 = 20,00; a
                ' zero quantity shows "0,00" instead of dividing.
                Me.lblMediaCusto.Text = Format(Me.GridView1.Columns("total_custo").SummaryItem.SummaryValue / Me.GridView1.Columns("total_qtde").SummaryItem.SummaryValue, "n2")
            End If
            If Me.GridView1.Columns("total_qtde").SummaryItem.SummaryValue = 0 Then
                Me.lblMediaVenda.Text = "0,00"
            Else
                Me.lblMediaVenda.Text = Format(Me.GridView1.Columns("total_venda").SummaryItem.SummaryValue / Me.GridView1.Columns("total_qtde").SummaryItem.SummaryValue, "n2")
            End If

            If Me.GridView1.Columns("total_custo").SummaryItem.SummaryValue = 0 Then
                Me.lblMarkupMedio.Text = "0,00"
            Else
                ' Average markup is sales / cost, for example 1500 / 1000 = 1,50; a zero cost
                ' shows "0,00".
                Me.lblMarkupMedio.Text = Format(Me.GridView1.Columns("total_venda").SummaryItem.SummaryValue / Me.GridView1.Columns("total_custo").SummaryItem.SummaryValue, "n2")
            End If

            ' The settings string is written only after a successful query, as nine
            ' space-separated fields in the same order the Load handler reads them back.
            stLocal.melhoresmodelos = format_data(wdt_Inicio) & " " & format_data(wdt_Final) & " " & Me.RadioGroup1.EditValue & " " & Me.LookUpEdit1.EditValue & " " & Me.RadioGroup3.EditValue & " " & Me.LookUpEdit2.EditValue & " " & Me.RadioGroup2.EditValue & " " & Me.SpinEdit1.Value & " " & Me.optOrdem.EditValue
            gravar_config()

        Catch ex As Exception
            ' Hides the waiting indicator here too, because an exception thrown during the data
            ' call skips the call that would normally close it.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Same rule as in Load: the brand lookup is editable only for option 1.
        If Me.RadioGroup1.EditValue = 1 Then
            Me.LookUpEdit1.Enabled = True
        Else
            Me.LookUpEdit1.Enabled = False
        End If
    End Sub
    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        ' Same rule as in Load: the store lookup is editable only for option 1.
        If Me.RadioGroup3.EditValue = 1 Then
            Me.LookUpEdit2.Enabled = True
        Else
            Me.LookUpEdit2.Enabled = False
        End If
    End Sub
    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked

        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        ' wn_linhadev maps the focused grid row to its index in tbMelhores_modelos, and this
        ' handler opens the stock dialog for that model.
        Dim Dr As DataRow = tbMelhores_modelos.Rows(wn_linhadev(Me.GridView1))

        stModelo.cod_modelo = Dr.Item("codigo_modelo")
        stModelo.descr_modelo = Dr.Item("modelo_descricao")
        stModelo.descr_marca = Dr.Item("marca_descricao")
        stModelo.descr_genero = Dr.Item("genero_descricao")
        stModelo.descr_categoria = Dr.Item("categoria_descricao")
        Dr = Nothing

        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

    End Sub

    Private Sub navGradeVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGradeVendas.LinkClicked
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        Dim Dr As DataRow = tbMelhores_modelos.Rows(wn_linhadev(Me.GridView1))

        stModelo.cod_modelo = Dr.Item("codigo_modelo")
        stModelo.descr_modelo = Dr.Item("modelo_descricao")
        stModelo.descr_marca = Dr.Item("marca_descricao")
        stModelo.descr_genero = Dr.Item("genero_descricao")
        Dr = Nothing

        ' The sales-grid dialog also receives the report's date range through stPegaData.
        stPegaData.inicio = Me.dtInicio.DateTime
        stPegaData.final = Me.dtFinal.DateTime
        frmGradeVendasModelo.Dispose()
        frmGradeVendasModelo.ShowDialog()
    End Sub

    Private Sub navFoto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFoto.LinkClicked
        ' The digital-folder settings are checked before the row, so a missing folder is reported
        ' even when no row is focused.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        Dim Dr As DataRow = tbMelhores_modelos.Rows(wn_linhadev(Me.GridView1))

        stModelo.cod_modelo = Dr.Item("codigo_modelo")
        stModelo.descr_modelo = Dr.Item("modelo_descricao")
        stModelo.descr_marca = Dr.Item("marca_descricao")
        stModelo.descr_genero = Dr.Item("genero_descricao")
        stModelo.descr_categoria = Dr.Item("categoria_descricao")
        Dr = Nothing

        ' so_exibir is set before the photo dialog opens.
        stDigital.so_exibir = True
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub

End Class
