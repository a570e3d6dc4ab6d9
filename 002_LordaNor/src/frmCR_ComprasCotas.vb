''' <summary>
''' Builds a purchases-versus-quota report per buyer for one chosen month, bimester, trimester or
''' quadrimester of a year. On load, the form fills the year list and fetches the buyer table,
''' either through WebServiceLocal or through a SOAP client, depending on wc_tipoacesso. The search
''' button turns the period controls into wd_inicio, wd_final and a month/year table, then requests
''' a DataSet holding "pedidos" and "cotas" tables. It shows "pedidos" as the detail grid and writes
''' one summary row per buyer into DsCR.compras_cotas_resumo, so the buyer table and the DataSet
''' must both be loaded before the summary is built. The print links title each grid from the same
''' period selection.
''' </summary>
Public Class frmCR_ComprasCotas
    ''' <summary>
    ''' Buyer list from the server, with a "codigo" column; its row order sets the row order of the
    ''' summary table.
    ''' </summary>
    Dim tbComprador As New DataTable
    ''' <summary>
    ''' Start and end of the selected period, set by determinar_data and sent to the server together
    ''' with tbMesAno.
    ''' </summary>
    Dim wd_inicio As Date
    Dim wd_final As Date
    ''' <summary>
    ''' One row per month of the selected period (columns mes and ano), rebuilt on every search and
    ''' sent to the server.
    ''' </summary>
    Dim tbMesAno As New DataTable("mesano")
    ''' <summary>
    ''' Result of the last search; retorna_cota and retorna_somapedidos read its "cotas" and
    ''' "pedidos" tables.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmCR_ComprasCotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The sub-options start at 1 and only the month frame shows, matching optTipo = 1 so the
        ' controls agree with optTipo_SelectedIndexChanged.
        optTipo.EditValue = 1
        optBimestre.EditValue = 1
        optTrimestre.EditValue = 1
        optQuadrimestre.EditValue = 1
        fraMes.Visible = True
        optBimestre.Enabled = False
        optTrimestre.Enabled = False
        optQuadrimestre.Enabled = False

        fraEspecifico.Text = "Mês Específico"

        cmbAno.Properties.Items.Clear()

        ' Seven entries: next year first, then the current year and the five years before it, each
        ' padded to four digits by strZeroN.
        cmbAno.Properties.Items.Add(strZeroN(Today.AddYears(1).Year, 4))
        For ctx = 0 To 5
            cmbAno.Properties.Items.Add(strZeroN(Today.AddYears(ctx * -1).Year, 4))
        Next

        cmbMes.EditValue = strZeroN(Today.Month, 2)
        cmbAno.EditValue = strZeroN(Today.Year, 4)

        ' The columns are added only once, so running Load again does not try to add duplicate
        ' column names.
        If tbMesAno.Columns.Count = 0 Then
            tbMesAno.Columns.Add("mes", GetType(Int32))
            tbMesAno.Columns.Add("ano", GetType(Int32))
        End If

        ' Without the buyer list no summary can be built, so the form closes when loading fails;
        ' the error was already shown inside carregar_datasets.
        If carregar_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If

        DsCR.compras_cotas_resumo.Rows.Clear()


    End Sub


    ''' <summary>
    ''' Returns False both when the buyer table comes back empty and when any exception occurs, and
    ''' closes the wait indicator on every path before showing the error.
    ''' </summary>
    Public Function carregar_datasets() As Boolean
        tbComprador.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbComprador = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                tbComprador = wss.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
            End If

            fechar_aguardando()
            If tb_Vazia(tbComprador) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CompradorBindingSource.DataSource = tbComprador

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Only the sub-option group that matches the period type is enabled, and the month frame is
    ''' visible only for type 1; the other types need just the year.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        Select Case optTipo.EditValue
            Case 1
                fraMes.Visible = True
                optBimestre.Enabled = False
                optTrimestre.Enabled = False
                optQuadrimestre.Enabled = False
                fraEspecifico.Text = "Mês Específico"
            Case 2
                fraMes.Visible = False
                optBimestre.Enabled = True
                optTrimestre.Enabled = False
                optQuadrimestre.Enabled = False
                fraEspecifico.Text = "Informe o Ano"
            Case 3
                fraMes.Visible = False
                optBimestre.Enabled = False
                optTrimestre.Enabled = True
                optQuadrimestre.Enabled = False
                fraEspecifico.Text = "Informe o Ano"
            Case 4
                fraMes.Visible = False
                optBimestre.Enabled = False
                optTrimestre.Enabled = False
                optQuadrimestre.Enabled = True
                fraEspecifico.Text = "Informe o Ano"
        End Select
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The summary table must be empty before preencher_sintetico runs, because that method
        ' addresses rows by the same index as tbComprador.
        DsCR.compras_cotas_resumo.Rows.Clear()


        determinar_data()

        Try
            ' The period fields and tbMesAno set by determinar_data above are sent as they stand.
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsCR_compras_e_cotas(wn_wregcliente, wd_inicio, wd_final, tbMesAno)
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                ds = wss.dsCR_compras_e_cotas(wn_wregcliente, wd_inicio, wd_final, tbMesAno)

            End If

            ' A DataSet with no tables counts as a failed load, so the grids keep their earlier
            ' state.
            If ds.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If


            ComprascotasBindingSource.DataSource = ds.Tables("pedidos")
            GridView1.CollapseAllGroups()


            ' Runs after ds is assigned, because both helpers it calls read ds; apagar_zerados
            ' then removes the rows it created that have no activity.
            preencher_sintetico()
            apagar_zerados()

            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Walks backwards so that deleting a row does not shift the index of rows still to be visited.
    ''' Rows added since the last AcceptChanges are removed from the collection at once by Delete. A
    ''' row is removed only when cota, utilizado and saldo are all zero.
    ''' </summary>
    Public Function apagar_zerados() As Boolean
        Dim ctx As Int32
        For ctx = DsCR.compras_cotas_resumo.Rows.Count - 1 To 0 Step -1
            With DsCR.compras_cotas_resumo.Rows(ctx)
                If .Item("cota") = 0 And .Item("utilizado") = 0 And .Item("saldo") = 0 Then
                    .Delete()
                End If
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Adds one summary row per buyer, in buyer order. Row ctx is assumed to be the row just added,
    ''' which holds only while the table started empty. Saldo is cota minus utilizado, so a quota of
    ''' 1000 with 1250 in orders gives saldo -250, and that row is kept by apagar_zerados.
    ''' </summary>
    Public Function preencher_sintetico() As Boolean
        Dim ctx As Int32

        For ctx = 0 To tbComprador.Rows.Count - 1
            DsCR.compras_cotas_resumo.Rows.Add()
            With DsCR.compras_cotas_resumo.Rows(ctx)
                .Item("cod_comprador") = tbComprador.Rows(ctx).Item("codigo")
                .Item("cota") = retorna_cota(tbComprador.Rows(ctx).Item("codigo"))
                .Item("utilizado") = retorna_somapedidos(tbComprador.Rows(ctx).Item("codigo"))
                .Item("saldo") = .Item("cota") - .Item("utilizado")
            End With
        Next
        Return True

    End Function

    ''' <summary>
    ''' Returns "cotatotal" from the first "cotas" row for the buyer, or 0 when the buyer has no row
    ''' there.
    ''' </summary>
    Public Function retorna_cota(wn_comprador As Int32) As Double
        Dim Wldbl_retorno As Double = 0
        Dim ctx As Int32
        For ctx = 0 To ds.Tables("cotas").Rows.Count - 1
            With ds.Tables("cotas").Rows(ctx)
                If .Item("cod_comprador") = wn_comprador Then
                    Wldbl_retorno = .Item("cotatotal")
                    Exit For
                End If
            End With
        Next
        Return Wldbl_retorno
    End Function

    ''' <summary>
    ''' Adds "valorbase" across every "pedidos" row for the buyer, giving 0 when the buyer has none.
    ''' </summary>
    Public Function retorna_somapedidos(wn_comprador As Int32) As Double
        Dim Wldbl_retorno As Double = 0
        Dim ctx As Int32
        For ctx = 0 To ds.Tables("pedidos").Rows.Count - 1
            With ds.Tables("pedidos").Rows(ctx)
                If .Item("cod_comprador") = wn_comprador Then
                    Wldbl_retorno += .Item("valorbase")
                End If
            End With
        Next
        Return Wldbl_retorno
    End Function

    ''' <summary>
    ''' Builds a day-first "01/MM/yyyy" string for the first month of the period and lets VB's
    ''' implicit conversion turn it into a Date. It then moves forward by period length minus one
    ''' month (1, 2 or 3) and passes that date to ultimo_dia for the end. For example, trimester 2
    ''' gives a start of 01/04, moves to 01/06 and uses ultimo_dia of that date; the month loop then
    ''' adds rows for months 4, 5 and 6 of cmbAno.
    ''' </summary>
    Public Function determinar_data() As Boolean
        tbMesAno.Rows.Clear()

        Dim Wdt_dtdataref As Date
        Dim wc_data As String
        Select Case optTipo.EditValue
            Case 1
                ' The month type uses cmbMes text directly; the other types fix the first month
                ' from the selected sub-option.
                wc_data = "01" & "/" & cmbMes.Text & "/" & cmbAno.Text
                wd_inicio = wc_data
                wd_final = ultimo_dia(wd_inicio)

            Case 2
                Select Case optBimestre.EditValue
                    Case 1
                        wc_data = "01/01/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 2
                        wc_data = "01/03/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 3
                        wc_data = "01/05/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 4
                        wc_data = "01/07/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 5
                        wc_data = "01/09/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 6
                        wc_data = "01/11/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(1)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                End Select

            Case 3
                Select Case optTrimestre.EditValue
                    Case 1
                        wc_data = "01/01/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(2)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 2
                        wc_data = "01/04/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(2)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 3
                        wc_data = "01/07/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(2)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 4
                        wc_data = "01/10/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(2)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                End Select
            Case 4
                Select Case optQuadrimestre.EditValue
                    Case 1
                        wc_data = "01/01/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(3)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 2
                        wc_data = "01/05/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(3)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                    Case 3
                        wc_data = "01/09/" & cmbAno.Text
                        wd_inicio = wc_data
                        Wdt_dtdataref = wd_inicio.AddMonths(3)
                        wd_final = ultimo_dia(Wdt_dtdataref)
                End Select
        End Select

        Dim wn_mes_inicio As Int32 = wd_inicio.Month
        Dim wn_mes_final As Int32 = wd_final.Month
        Dim ctx As Int32
        ' Every period lies within one calendar year, so counting from the start month to the end
        ' month covers it, and each row takes its year from cmbAno.
        For ctx = wn_mes_inicio To wn_mes_final
            add_mes_ano(ctx, cmbAno.Text)
        Next
        Return True

    End Function

    ''' <summary>
    ''' Fills the row just appended to tbMesAno and accepts the changes, so the table is sent with
    ''' no pending row states.
    ''' </summary>
    Public Function add_mes_ano(wn_mes As Int32, wn_ano As Int32) As Boolean
        Dim row As DataRow
        tbMesAno.Rows.Add()
        row = tbMesAno.Rows(tbMesAno.Rows.Count - 1)
        row.Item("mes") = wn_mes
        row.Item("ano") = wn_ano
        tbMesAno.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' A type of 1 gives the summary prefix and 2 gives the detail prefix; any other value leaves
    ''' the prefix empty. The period text follows the same option values as determinar_data, so
    ''' analytic type with bimester 3 gives "Compras x Cotas Analítico - 3º Bimestre/" followed by
    ''' the year.
    ''' </summary>
    Public Function retorna_titulo(wn_tipo As Int32) As String
        Dim wc_retorno As String = ""
        Select Case wn_tipo
            Case 1
                wc_retorno = "Compras x Cotas Sintético - "
            Case 2
                wc_retorno = "Compras x Cotas Analítico - "
        End Select

        Select Case optTipo.EditValue
            Case 1
                wc_retorno = wc_retorno & cmbMes.Text & "/" & cmbAno.Text
            Case 2
                Select Case optBimestre.EditValue
                    Case 1
                        wc_retorno = wc_retorno & "1º Bimestre/" & cmbAno.Text
                    Case 2
                        wc_retorno = wc_retorno & "2º Bimestre/" & cmbAno.Text
                    Case 3
                        wc_retorno = wc_retorno & "3º Bimestre/" & cmbAno.Text
                    Case 4
                        wc_retorno = wc_retorno & "4º Bimestre/" & cmbAno.Text
                    Case 5
                        wc_retorno = wc_retorno & "5º Bimestre/" & cmbAno.Text
                    Case 6
                        wc_retorno = wc_retorno & "6º Bimestre/" & cmbAno.Text
                End Select

            Case 3
                Select Case optTrimestre.EditValue
                    Case 1
                        wc_retorno = wc_retorno & "1º Trimestre/" & cmbAno.Text
                    Case 2
                        wc_retorno = wc_retorno & "2º Trimestre/" & cmbAno.Text
                    Case 3
                        wc_retorno = wc_retorno & "3º Trimestre/" & cmbAno.Text
                    Case 4
                        wc_retorno = wc_retorno & "4º Trimestre/" & cmbAno.Text
                End Select
            Case 4
                Select Case optQuadrimestre.EditValue
                    Case 1
                        wc_retorno = wc_retorno & "1º Quadrimestre/" & cmbAno.Text
                    Case 2
                        wc_retorno = wc_retorno & "2º Quadrimestre/" & cmbAno.Text
                    Case 3
                        wc_retorno = wc_retorno & "3º Quadrimestre/" & cmbAno.Text
                End Select
        End Select

        Return wc_retorno
    End Function


    Private Sub navImprimirSintetico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirSintetico.LinkClicked
        Dim wc_titulo As String = retorna_titulo(1)
        ' The summary print uses GridControl2/GridView2 with the type 1 title.
        botao_imprimir(GridControl2, GridView2, wc_titulo, False)
    End Sub

    Private Sub navImprimirAnalitico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirAnalitico.LinkClicked
        Dim wc_titulo As String = retorna_titulo(2)
        ' The detail print uses the "pedidos" grid, GridControl1/GridView1, with the type 2 title.
        botao_imprimir(GridControl1, GridView1, wc_titulo, False)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
