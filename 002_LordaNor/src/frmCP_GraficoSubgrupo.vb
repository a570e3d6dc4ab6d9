''' <summary>
''' A form that totals payable titles per subgroup for the chosen group and date range, shows the
''' totals in a grid and prints the grid or the chart. On load, carrega_dataset fills the group and
''' cost-center lookups; the search button then describes a grouped SELECT through the
''' tabelas_SELECT_* helpers and sends it to the server. Every server call goes through
''' WebServiceLocal when wc_tipoacesso is "D" and through a SOAP client from criar_obj_web(0)
''' otherwise. The radioTipo value (1 to pay, 2 paid) picks the summed column, status, date field,
''' grid caption and print title.
''' </summary>
Public Class frmCP_GraficoSubgrupo
    ''' <summary>
    ''' Holds the last search result bound to the grid; each search replaces it with the table
    ''' returned by the server.
    ''' </summary>
    Dim tbTitulo As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbCentroCusto As New DataTable


    Private Sub frmCP_GraficoSubgrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the lookups cannot be loaded the form disposes itself, so none of the defaults below
        ' run.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        radioTipo.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        ' Rows(0) is reached only after carrega_dataset has passed the tb_Vazia check on both
        ' tables, so the first group and cost center become the defaults.
        LookUpEdit1.EditValue = tbGrupo.Rows(0).Item("codigo")

        ' Option 2 means all cost centers, so the cost-center lookup starts disabled and
        ' radioCentro_SelectedIndexChanged enables it.
        radioCentro.EditValue = 2
        lookCentroCusto.Enabled = False
        lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")

    End Sub

    Function carrega_dataset() As Boolean
        tbTitulo.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()

            ' Both branches call the same carrega_dataset_padrao method with the same client code,
            ' table and sort column; only the transport differs.
            If wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")

            Else
                Dim tbws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                tbws = criar_obj_web(0)

                tbGrupo = tbws.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbCentroCusto = tbws.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")

            End If
            ' The wait indicator is closed here on success and again in Catch, so an exception
            ' during a call does not leave it open.
            fechar_aguardando()

            ' Or evaluates both sides, so an empty result from either lookup fails the whole load.
            If tb_Vazia(tbGrupo) = True Or tb_Vazia(tbCentroCusto) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpgrupoBindingSource.DataSource = tbGrupo

            CpccustoBindingSource.DataSource = tbCentroCusto

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' The default cost-center range 0 to 9999 is replaced by the single selected code only
        ' when option 1 (one cost center) is chosen.
        Dim wdini As Date = dtInicio.DateTime
        Dim wdfin As Date = dtFinal.DateTime
        Dim vcentroi As Integer = 0
        Dim vcentrof As Integer = 9999

        If radioCentro.EditValue = 1 Then
            vcentroi = lookCentroCusto.EditValue
            vcentrof = lookCentroCusto.EditValue
        End If

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        ' Creates the six descriptor tables; each inserir* call below appends one row describing a
        ' table, column, join, filter, order or group clause.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "cp_titulo", "cp_titulo", 0)

        ' Both cases group and order by subgroup description, giving one row per subgroup; for
        ' example three titles of 100, 50 and 25 in one subgroup yield a single row with valor
        ' 175.
        Select Case radioTipo.EditValue
            Case 1 '-- APAGAR  

                'campos
                tabelas_SELECT_inserircampos(tbcampos, "cp_titulo", "sum(vloriginal) as valor")
                tabelas_SELECT_inserircampos(tbcampos, "cp_titulo", "cp_subgrupo.descricao")

                'join
                tabelas_SELECT_inserirjoin(tbjoin, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                ' The second join depends on the first, because the subgroup code is read from
                ' cp_nota.
                tabelas_SELECT_inserirjoin(tbjoin, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")

                'where
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "=")
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cp_nota.cod_grupo", "Int", LookUpEdit1.EditValue, Today, "", 0, False, "=")
                ' Open titles are filtered on the due date, both ends inclusive.
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "dtvencimento", "Date", 0, wdini, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "dtvencimento", "Date", 0, wdfin, "", 0, False, "<=")

                'where de centro de custo
                If radioCentro.EditValue = 1 Then
                    tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cp_nota.cod_ccusto", "Int", vcentroi, Today, "", 0, False, "=")
                End If

                'order
                tabelas_SELECT_inserirorder(tborder, "cp_titulo", "cp_subgrupo.descricao")
                tabelas_SELECT_inserirgroup(tbgroup, "cp_titulo", "cp_subgrupo.descricao")


            ' Paid titles use status 2, sum vlpago instead of vloriginal and filter on the payment
            ' date.
            Case 2 '-PAGAS

                'campos
                tabelas_SELECT_inserircampos(tbcampos, "cp_titulo", "sum(vlpago) as valor")
                tabelas_SELECT_inserircampos(tbcampos, "cp_titulo", "cp_subgrupo.descricao")

                'join
                tabelas_SELECT_inserirjoin(tbjoin, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                tabelas_SELECT_inserirjoin(tbjoin, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")

                'where
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cp_nota.cod_grupo", "Int", LookUpEdit1.EditValue, Today, "", 0, False, "=")
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "dtpagamento", "Date", 0, wdini, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "dtpagamento", "Date", 0, wdfin, "", 0, False, "<=")

                'where de centro de custo
                If radioCentro.EditValue = 1 Then
                    tabelas_SELECT_inserirwhere(tbwhere, "cp_titulo", "cp_nota.cod_ccusto", "Int", vcentroi, Today, "", 0, False, "=")
                End If

                'order
                tabelas_SELECT_inserirorder(tborder, "cp_titulo", "cp_subgrupo.descricao")
                tabelas_SELECT_inserirgroup(tbgroup, "cp_titulo", "cp_subgrupo.descricao")
        End Select

        tbTitulo.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else

                Dim tbws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                tbws = criar_obj_web(0)
                tbTitulo = tbws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)

            End If

            fechar_aguardando()

            ' An empty result returns before rebinding, so the grid keeps showing the previous
            ' search.
            If tb_Vazia(tbTitulo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            GraficogrupoBindingSource.DataSource = tbTitulo

            ' The column looked up here exists only because both queries alias the sum as "valor".
            Select Case radioTipo.EditValue
                Case 1
                    GridView1.Columns("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns("valor").Caption = "Valor Pago"
            End Select


            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        Select Case radioTipo.EditValue
            Case 1
                ' The print title repeats the current type, the group text and both dates as shown
                ' on screen, not as they were when the grid was last filled.
                botao_imprimir(GridControl1, GridView1, "Contas à Pagar - Grupo: " & LookUpEdit1.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)

            Case 2
                botao_imprimir(GridControl1, GridView1, "Contas Pagas - Grupo: " & LookUpEdit1.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)

        End Select

    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim wfile As String = ""

        ' Create a PrintableComponentLink.
        Dim link1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        ' Stretch scales the chart to the page, which is printed landscape with 40-unit side
        ' margins.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link1.Component = ChartControl1

        ' The header handler is attached before CreateDocument, which is when page headers are
        ' produced.
        AddHandler link1.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        Select Case radioTipo.EditValue
            Case 1
                ' The title goes into the shared wc_auxtitulogrid rather than onto the link, and
                ' is set before CreateDocument runs.
                wc_auxtitulogrid = "Contas à Pagar - Grupo: " & LookUpEdit1.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
            Case 2
                wc_auxtitulogrid = "Contas Pagas - Grupo: " & LookUpEdit1.Text & " - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End Select

        link1.Margins.Left = 40
        link1.Margins.Right = 40
        link1.Landscape = True

        ' Show the report.
        link1.CreateDocument()
        link1.ShowPreview()


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, the same way a failed load does.
        Me.Dispose()
    End Sub

    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        ' Only option 1 (a single cost center) lets the user pick a code; the search reads that
        ' code only in the same case.
        If radioCentro.EditValue = 1 Then
            lookCentroCusto.Enabled = True
        Else
            lookCentroCusto.Enabled = False
        End If
    End Sub


End Class
