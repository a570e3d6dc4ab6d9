' Lets the user choose a date range and one of two modes, then totals payable titles per cost
' center, shows the result in GridView1 through GraficogrupoBindingSource, and offers print
' actions for the grid and the chart. The query button first fills six descriptor tables: tables,
' fields, joins, filters, order and group. It then sends them to select_tabelas_padrao_unica,
' either locally or through the web service client. Both print handlers read radioTipo again when
' clicked, so the printed title follows the current choice, which may differ from the choice used
' for the last query.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraReports.UI

Public Class frmCP_GraficoCentroCusto
    ''' <summary>
    ''' Holds the last query result; each query replaces it with the table returned by the server.
    ''' </summary>
    Private tbTitulo As New DataTable

    Private Sub frmCP_GraficoCentroCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbTitulo.Rows.Clear()

        'Valores padrão
        radioTipo.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim dat_inicio As Date = dtInicio.DateTime
        Dim dat_final As Date = dtFinal.DateTime

        'DADOS
        Dim dtuti As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim dtjoins As New DataTable("join")
        Dim dtwhere As New DataTable("where")
        Dim dtorder As New DataTable("order")
        Dim dtgroup As New DataTable("group")

        ' Creates the six descriptor tables; every later inserir call appends to one of them, so
        ' this has to run first.
        tabelas_SELECT_criar(dtuti, campos, dtjoins, dtwhere, dtorder, dtgroup)

        tabelas_SELECT_inserirtabela(dtuti, "cp_titulo", "cp_titulo", 0)
        ' Each mode sums a different amount column, filters a different cod_status value and
        ' bounds a different date column; any other value adds no field or filter at all.
        Select Case radioTipo.EditValue
            Case 1 'Contas à Pagar
                tabelas_SELECT_inserircampos(campos, "cp_titulo", "sum(vloriginal) as valor")
                tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_ccusto.descricao")
                tabelas_SELECT_inserirjoin(dtjoins, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                tabelas_SELECT_inserirjoin(dtjoins, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "=")
                ' Both bounds are inclusive, using >= for the start and <= for the end.
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "dtvencimento", "Date", 0, dat_inicio, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "dtvencimento", "Date", 0, dat_final, "", 0, False, "<=")

            Case 2 'Pagos no período
                tabelas_SELECT_inserircampos(campos, "cp_titulo", "sum(vlpago) as valor")
                tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_ccusto.descricao")
                tabelas_SELECT_inserirjoin(dtjoins, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                tabelas_SELECT_inserirjoin(dtjoins, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "dtpagamento", "Date", 0, dat_inicio, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(dtwhere, "cp_titulo", "dtpagamento", "Date", 0, dat_final, "", 0, False, "<=")
        End Select

        tabelas_SELECT_inserirorder(dtorder, "cp_titulo", "cp_ccusto.descricao")
        ' Grouping by the same description that is selected next to the sum yields one row per
        ' cost center, its valor being the total of that center's titles.
        tabelas_SELECT_inserirgroup(dtgroup, "cp_titulo", "cp_ccusto.descricao")

        tbTitulo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses the in-process WebServiceLocal; any other type goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, dtuti, campos, dtwhere, dtjoins, dtorder, dtgroup)
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)
                tbTitulo = wcl.select_tabelas_padrao_unica(wn_wregcliente, dtuti, campos, dtwhere, dtjoins, dtorder, dtgroup)
            End If
            fechar_aguardando()
            ' An empty result is reported as a load failure and leaves the previous binding in
            ' place.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            GraficogrupoBindingSource.DataSource = tbTitulo
            ' The valor caption is set after binding, so that column must exist in GridView1 by
            ' then.
            Select Case radioTipo.EditValue
                Case 1
                    GridView1.Columns("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns("valor").Caption = "Valor Pago"
            End Select
            GridView1.Focus()
        Catch ex As Exception
            ' The wait indicator is also closed here, so a failed call does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Select Case radioTipo.EditValue
            Case 1
                botao_imprimir(GridControl1, GridView1, "Contas à Pagar por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
            Case 2
                botao_imprimir(GridControl1, GridView1, "Contas Pagas por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
        End Select
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim titulo As String = ""
        Dim link = New PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ' Stretch sizes the chart to fill the landscape page set below.
        ChartControl1.OptionsPrint.SizeMode = PrintSizeMode.Stretch
        link.Component = ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        Select Case radioTipo.EditValue
            Case 1
                ' The title goes into the shared wc_auxtitulogrid before CreateDocument, which is
                ' the step that raises the header area handler added above.
                wc_auxtitulogrid = "Contas à Pagar por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
            Case 2
                wc_auxtitulogrid = "Contas Pagas por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End Select

        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True

        link.CreateDocument()
        link.ShowPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub
End Class
