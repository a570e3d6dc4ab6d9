' Builds a daily sales report over a date range for one store or all stores. On load the form sets
' its defaults (all stores, current month, weekday filter off) and fills the store lookup through
' carregar_dataset; if that fails, the form disposes itself. The search button either sends a
' grouped query description or calls a weekday-filtered service, then binds the daily totals to
' VendasdiaBindingSource. Both service calls go to WebServiceLocal when wc_tipoacesso is "D" and
' to a SOAP client otherwise. The print handlers build a title from the period and the store
' choice for the grid or the chart.
Imports System.Data.SqlClient
Imports DevExpress.Office.Model
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Templates

Public Class frmCR_VendasDia
    ''' <summary>
    ''' Holds the active store list; it is replaced by each service result, so the Rows.Clear in
    ''' carregar_dataset only empties the previous table object.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    Dim tbVendas_dia As New DataTable

    ''' <summary>
    ''' OR'd into the window class style in CreateParams so the window is created with the style
    ''' this constant names; navSair is the form's own way to dispose itself.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' RadioGroup2 value 2 means all stores and optSemana value 2 means a plain date range; the day
    ''' checkboxes stay disabled until optSemana becomes 1.
    ''' </summary>
    Private Sub frmCR_VendasDia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.Visible = True
        navLista.Caption = "Ocultar Lista"

        '===================================================================================
        'LOJA
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        '===================================================================================

        '===================================================================================
        'PERIODO
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        '===================================================================================

        '===================================================================================
        'DIAS DA SEMANA VENDA
        optSemana.EditValue = 2
        '
        chkDOM.Checked = False
        chkSEG.Checked = False
        chkTER.Checked = False
        chkQUA.Checked = False
        chkQUI.Checked = False
        chkSEX.Checked = False
        chkSAB.Checked = False
        '
        chkDOM.Enabled = False
        chkSEG.Enabled = False
        chkTER.Enabled = False
        chkQUA.Enabled = False
        chkQUI.Enabled = False
        chkSEX.Enabled = False
        chkSAB.Enabled = False
        '===================================================================================

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns False after showing an error when the service fails or returns an empty table;
    ''' fechar_aguardando runs on both paths so the wait indicator is never left open.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        tbVendas_dia.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web(0)
                ' returns.
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            ' Reached only when tb_Vazia did not flag the table, and it preselects the first
            ' store's codigo for single-store mode.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The defaults 0 to 99999 form the store range for "all stores"; in single-store mode both
    ''' ends become the selected code, so the range covers one store.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim nLoja As Integer = 0
        Dim nLojaFim As Integer = 99999
        Dim data_inicio As Date = dtInicio.DateTime
        Dim data_fim As Date = dtFinal.DateTime

        If RadioGroup2.EditValue = 1 Then
            nLoja = CInt(LookUpEdit2.EditValue)
            nLojaFim = CInt(LookUpEdit2.EditValue)
        End If

        '=======================================================================
        'Dias
        Dim ndias As Integer = DateDiff(DateInterval.Day, data_inicio, data_fim) + 1
        If optSemana.EditValue = 1 Then
            If chkDOM.Checked = False And chkSEG.Checked = False And chkTER.Checked = False And chkQUA.Checked = False And chkQUI.Checked = False And chkSEX.Checked = False And chkSAB.Checked = False Then
                mensagem("Atenção!", "Selecione pelo menos um dia da semana.")
                Exit Sub
            End If
        Else
            If ndias > 60 Then
                mensagem("Atenção!", "Período não pode ser maior que 60 dias.")
                Exit Sub
            End If
        End If


        '===================================================================================
        'carrega DBA
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim joins As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, joins, wheres, order, group)

        'TABELAS
        tabelas_SELECT_inserirtabela(tabelas, "venda_cabec", "venda_cabec", 0)

        'CAMPOS
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "sum(venda_cabec.vlliquido) as total_venda")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.dtvenda")

        'WHERE / FILTROS
        tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, data_inicio, "", 0.0F, False, ">=")
        tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, data_fim, "", 0.0F, False, "<=")
        If nLoja <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "venda_cabec", "venda_cabec.cod_loja", "Int", nLoja, Today, "", 0.0F, False, "=")
        End If

        'ORDER BY
        tabelas_SELECT_inserirorder(order, "venda_cabec", "venda_cabec.dtvenda")

        'GROUP BY
        tabelas_SELECT_inserirgroup(group, "venda_cabec", "venda_cabec.dtvenda")
        '===================================================================================

        tbVendas_dia.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Weekday mode uses the dedicated service with the store range and seven day
                ' flags; otherwise the query description built above is sent to the generic
                ' select.
                If optSemana.EditValue = 1 Then
                    tbVendas_dia = WebServiceLocal.dsCR_vendas_dia_semana(wn_wregcliente, data_inicio, data_fim, nLoja, nLojaFim, chkDOM.Checked, chkSEG.Checked, chkTER.Checked, chkQUA.Checked, chkQUI.Checked, chkSEX.Checked, chkSAB.Checked)
                Else
                    tbVendas_dia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, order, group)
                End If
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                If optSemana.EditValue = 1 Then
                    tbVendas_dia = ws.dsCR_vendas_dia_semana(wn_wregcliente, data_inicio, data_fim, nLoja, nLojaFim, chkDOM.Checked, chkSEG.Checked, chkTER.Checked, chkQUA.Checked, chkQUI.Checked, chkSEX.Checked, chkSAB.Checked)
                Else
                    tbVendas_dia = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, order, group)
                End If
            End If
            fechar_aguardando()

            If tb_Vazia(tbVendas_dia) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Binding happens only after the empty check, so an empty result keeps the cleared
            ' table bound.
            VendasdiaBindingSource.DataSource = tbVendas_dia

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The store lookup is editable only in single-store mode (value 1), matching how the search
    ''' reads it.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        'loja
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Day checkboxes are enabled only in weekday mode; their ticks persist while disabled but are
    ''' passed to the service only when optSemana is 1.
    ''' </summary>
    Private Sub optSemana_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSemana.SelectedIndexChanged
        chkDOM.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkSEG.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkTER.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkQUA.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkQUI.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkSEX.Enabled = IIf(optSemana.EditValue = 1, True, False)
        chkSAB.Enabled = IIf(optSemana.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' The caption doubles as the visibility state: "Visualizar Lista" means the grid is currently
    ''' hidden.
    ''' </summary>
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the grid and resets the caption so both stay in step before printing; the store text
    ''' comes from the lookup only in single-store mode, otherwise "TODAS".
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True
        If RadioGroup2.EditValue = 1 Then
            ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas por Dia - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: " & LookUpEdit2.Text, False)
        Else
            ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas por Dia - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: TODAS", False)
        End If

    End Sub

    ''' <summary>
    ''' Prints ChartControl2 stretched, in landscape, with 40-unit side margins through a new
    ''' PrintingSystem link, with ImpressaoDev's handler attached for the header area.
    ''' </summary>
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim Title As String = ""
        Dim Link As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())

        ChartControl2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        Link.Component = ChartControl2
        '=======================================================================================
        'Cabecalho Grafico
        AddHandler Link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' The title goes into the shared wc_auxtitulogrid before CreateDocument, so it is already
        ' set when CreateDocument raises the header event.
        If RadioGroup2.EditValue = 1 Then
            wc_auxtitulogrid = "Vendas por Dia - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: " & LookUpEdit2.Text
        Else
            wc_auxtitulogrid = "Vendas por Dia - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: TODAS"
        End If
        '=======================================================================================

        Link.Margins.Left = 40.0F
        Link.Margins.Right = 40.0F

        Link.Landscape = True
        Link.CreateDocument()
        Link.ShowPreview()
    End Sub

    ''' <summary>
    ''' Hands the current period to the date dialog through stPegaData and clears confirma first, so
    ''' the dates are copied back only when the dialog sets confirma to True.
    ''' </summary>
    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the My.Forms default instance makes the next access create a fresh dialog
        ' instead of reusing a closed one.
        My.Forms.frmPegaDataCompleta.Dispose()
        My.Forms.frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' The only way out of the form, since its class style is set through CP_NOCLOSE_BUTTON.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
