' Totals payable titles per group over a date range and shows them in a grid, with print options
' for the grid and the chart. The totals are either the original value of open titles by due date
' or the paid value of paid titles by payment date, optionally limited to one cost center. On
' load, carrega_dataset fills the cost-center lookup and the form closes itself if that fails. The
' query button describes a grouped SELECT as six DataTables and sends it to the local or SOAP
' service depending on wc_tipoacesso. The print handlers reuse radioTipo and the two dates to
' build the report title.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils
Imports System.Reflection.Emit
Imports Google.Apis.Drive.v3.Data
Public Class frmCP_GraficoGrupo
    ''' <summary>
    ''' Holds the latest query result; each query replaces the reference with the table the service
    ''' returns, so the earlier Rows.Clear empties the previously bound table and a failed query
    ''' leaves the grid blank.
    ''' </summary>
    Dim tbTitulo As New DataTable
    Dim tbCentroCusto As New DataTable

    ''' <summary>
    ''' When the cost centers cannot be loaded, the form disposes itself before any control is
    ''' initialised.
    ''' </summary>
    Private Sub frmCP_GraficoGrupo_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        tbTitulo.Rows.Clear()
        radioTipo.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        radioCentro.EditValue = 2
        lookCentroCusto.Enabled = False
        ' carrega_dataset returns True only after tbCentroCusto has passed tb_Vazia, so row 0 is
        ' read here; the lookup starts on that first cost center but stays disabled while
        ' radioCentro is 2 (all centers).
        lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")
    End Sub
    ''' <summary>
    ''' Loads the cost-center table into the lookup's binding source and returns False on an empty
    ''' result or an exception, closing the wait indicator on every path.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbTitulo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()
            'rotinas cp_contas a pagar  em titulos
            If wc_tipoacesso = "D" Then
                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
            Else
                Dim wsServiceNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsServiceNV = criar_obj_web(0)
                tbCentroCusto = wsServiceNV.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
            End If
            fechar_aguardando()
            If tb_Vazia(tbCentroCusto) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpccustoBindingSource.DataSource = tbCentroCusto

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Builds and runs the grouped query for the chosen type, period and cost center, then binds
    ''' the result and sets the value column caption.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wd_inicio As Date
        Dim wd_final As Date
        Dim wn_centro_de As Integer = 0
        Dim wn_centro_ate As Integer = 9999

        wd_inicio = dtInicio.DateTime
        wd_final = dtFinal.DateTime

        ' Only the "single cost center" option reads the lookup; its value is converted to Integer
        ' and used as an equality filter on cp_nota.cod_ccusto.
        If radioCentro.EditValue = 1 Then
            wn_centro_de = lookCentroCusto.EditValue
            wn_centro_ate = lookCentroCusto.EditValue
        End If

        Dim Tabelas As New DataTable("tabelas")
        Dim Campos As New DataTable("campos")
        Dim Rel_join As New DataTable("join")
        Dim Rel_where As New DataTable("where")
        Dim Rel_order As New DataTable("order")
        Dim Rel_group As New DataTable("group")
        ' The six tables must be created by tabelas_SELECT_criar before any table, field, join,
        ' filter, order or group row is inserted into them.
        tabelas_SELECT_criar(Tabelas, Campos, Rel_join, Rel_where, Rel_order, Rel_group)
        tabelas_SELECT_inserirtabela(Tabelas, "cp_titulo", "cp_titulo", 0)
        ' Type 1 sums vloriginal of titles with status 1 filtered by due date; type 2 sums vlpago
        ' of titles with status 2 filtered by payment date. Both join titles to notes and groups,
        ' so titles without a note or group are left out. Any other value adds no fields.
        Select Case radioTipo.EditValue
            Case 1
                'contas a pagar por grupo
                tabelas_SELECT_inserircampos(Campos, "cp_titulo", "sum(vloriginal) as valor")
                tabelas_SELECT_inserircampos(Campos, "cp_titulo", "cp_grupo.descricao")
                tabelas_SELECT_inserirjoin(Rel_join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                tabelas_SELECT_inserirjoin(Rel_join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "=")
                ' Both period bounds are inclusive: with the defaults from load, a title due on
                ' the last day of the month is still counted.
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "dtvencimento", "Date", 0, wd_inicio, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "dtvencimento", "Date", 0, wd_final, "", 0, False, "<=")
                If radioCentro.EditValue = 1 Then
                    tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "cp_nota.cod_ccusto", "Int", wn_centro_de, Today, "", 0, False, "=")
                End If
                tabelas_SELECT_inserirorder(Rel_order, "cp_titulo", "cp_grupo.descricao")
                tabelas_SELECT_inserirgroup(Rel_group, "cp_titulo", "cp_grupo.descricao")
            Case 2
                'contas pagas por grupo
                tabelas_SELECT_inserircampos(Campos, "cp_titulo", "sum(vlpago) as valor")
                tabelas_SELECT_inserircampos(Campos, "cp_titulo", "cp_grupo.descricao")
                tabelas_SELECT_inserirjoin(Rel_join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                tabelas_SELECT_inserirjoin(Rel_join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "dtpagamento", "Date", 0, wd_inicio, "", 0, False, ">=")
                tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "dtpagamento", "Date", 0, wd_final, "", 0, False, "<=")
                If radioCentro.EditValue = 1 Then
                    tabelas_SELECT_inserirwhere(Rel_where, "cp_titulo", "cp_nota.cod_ccusto", "Int", wn_centro_de, Today, "", 0, False, "=")
                End If
                tabelas_SELECT_inserirorder(Rel_order, "cp_titulo", "cp_grupo.descricao")
                tabelas_SELECT_inserirgroup(Rel_group, "cp_titulo", "cp_grupo.descricao")
        End Select

        ' Clears the current result before the call, so the grid is already empty if the service
        ' fails.
        tbTitulo.Rows.Clear()
        Try
            exibir_aguardando()
            'rotinas cp_contas a pagar  em titulos
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, Tabelas, Campos, Rel_where, Rel_join, Rel_order, Rel_group)
            Else
                Dim wsServiceNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsServiceNV = criar_obj_web(0)
                tbTitulo = wsServiceNV.select_tabelas_padrao_unica(wn_wregcliente, Tabelas, Campos, Rel_where, Rel_join, Rel_order, Rel_group)
            End If
            fechar_aguardando()
            ' An empty result, such as a period with no titles, is reported with the same server
            ' error message and the grid is not rebound.
            If tb_Vazia(tbTitulo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            GraficogrupoBindingSource.DataSource = tbTitulo

            Select Case radioTipo.EditValue
                Case 1
                    ' The "valor" column comes from the "as valor" alias in both queries, so the
                    ' caption can be switched without changing the query.
                    GridView1.Columns.Item("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns.Item("valor").Caption = "Valor Pago"
            End Select

            GridView1.Focus()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints the grid with a title built from the selected type and the period shown in the date
    ''' editors, not necessarily the period of the last query.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        'imprimir grid
        Select Case radioTipo.EditValue
            Case 1
                botao_imprimir(GridControl1, GridView1, "Contas à Pagar por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
            Case 2
                botao_imprimir(GridControl1, GridView1, "Contas Pagas por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
        End Select
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim wc_auxtotal As String = ""
        ' The chart is printed through a new PrintingSystem each time, stretched to fill the page.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = ChartControl1
        '------------------------------------------------------
        'setar o Event para o método que definimos:
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' The title goes into the shared wc_auxtitulogrid before CreateDocument raises the header
        ' event, since the handler is a shared routine and receives no title argument from this
        ' form.
        Select Case radioTipo.EditValue
            Case 1
                wc_auxtitulogrid = "Contas à Pagar por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
            Case 2
                wc_auxtitulogrid = "Contas Pagas por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End Select
        '------------------------------------------------------
        link.Margins.Left = 40 'margems
        link.Margins.Right = 40 'margems
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub
    ''' <summary>
    ''' Closing disposes the form directly.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The lookup is editable only for the single-cost-center option; when disabled, its value is
    ''' kept but the query ignores it.
    ''' </summary>
    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        If radioCentro.EditValue = 1 Then
            lookCentroCusto.Enabled = True
        Else
            lookCentroCusto.Enabled = False
        End If
    End Sub

End Class
