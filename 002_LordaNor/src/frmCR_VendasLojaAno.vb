' Charts one store's monthly sales for a chosen year and up to three earlier years. On load it
' fetches the store list, fills the year drop-down and hides all four chart series. The search
' button calls filtrar_mes_ano, which fetches one table per year into tbVendas_loja and passes
' each to popular_grafico. popular_grafico merges it into the shared DsCR.grafico_loja table,
' keyed by abbreviated month name. Data comes from WebServiceLocal or from a SOAP client,
' depending on VariaveisPublicas.wc_tipoacesso.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Public Class frmCR_VendasLojaAno
    ''' <summary>
    ''' Holds only the latest fetched year. Each fetch in filtrar_mes_ano overwrites it before
    ''' popular_grafico reads it.
    ''' </summary>
    Dim tbVendas_loja As New DataTable
    Dim tbLoja_resumo As New DataTable
    ''' <summary>
    ''' OR-ed into the window class style to disable the form's close box, leaving navSair as the
    ''' way out.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' If the store list cannot be loaded the form disposes itself at once. Otherwise it starts
    ''' empty: grid hidden, chart table cleared and every series hidden until a search succeeds.
    ''' </summary>
    Private Sub frmCR_VendasLojaAno_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            GridControl1.Visible = False
            navLista.Caption = "Visualizar Lista"
            tbVendas_loja.Rows.Clear()
            'cria drop com os ultimos 7 anos, comecando pelo ano corrente
            cmbAno.Properties.Items.Clear()
            ' wn_ix from 0 to 6 subtracts 0 through 6 years, giving seven entries with the current
            ' year first, each padded to four digits by strzeron.
            For wn_ix = 0 To 6
                cmbAno.Properties.Items.Add(Rotinas.strzeron((Today.AddYears(wn_ix * -1).Year), 4))
            Next
            cmbAno.EditValue = Rotinas.strzeron(Today.Year, 4)
            ' Val("00") is 0, so by default filtrar_mes_ano fetches only the selected year.
            cmbQtde.EditValue = "00"
            DsCR.grafico_loja.Rows.Clear()

            ChartControl1.Series(0).Visible = False
            ChartControl1.Series(1).Visible = False
            ChartControl1.Series(2).Visible = False
            ChartControl1.Series(3).Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Returns False on an empty result or on any exception, and the Load handler then disposes the
    ''' form. The wait indicator is closed on every path.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Access type "D" reads through WebServiceLocal. Any other type uses the SOAP client
            ' from criar_obj_web(0), which replaces the instance created by New.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            Else

                Dim webService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                webService = Rotinas.criar_obj_web(0)
                tbLoja_resumo = webService.dsCadastros_loja_resumo_todas(VariaveisPublicas.wn_wregcliente)
            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbLoja_resumo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            ' Preselects the first store so a search has a store code without the user choosing
            ' one.
            cmbLoja.EditValue = tbLoja_resumo.Rows(0)("codigo")

            carregar_dataset = True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)

            carregar_dataset = False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_mes_ano()
    End Sub

    Public Function filtrar_mes_ano() As Boolean
        ' cmbAno.Text is converted implicitly to Integer. Selected year Y gives Y-1, Y-2 and Y-3
        ' for the comparison years.
        Dim wn_ano1 As Integer = cmbAno.Text
        Dim wn_ano2 As Integer = wn_ano1 - 1
        Dim wn_ano3 As Integer = wn_ano1 - 2
        Dim wn_ano4 As Integer = wn_ano1 - 3

        Dim wn_codigoloja As Integer = cmbLoja.EditValue

        ' Cleared first so month rows accumulate only across the years of this search.
        DsCR.grafico_loja.Rows.Clear()
        Dim wVazia As Boolean = False
        Try
            Rotinas.exibir_aguardando()

            Dim webService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

            If VariaveisPublicas.wc_tipoacesso <> "D" Then
                webService = Rotinas.criar_obj_web(0)
            End If

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbVendas_loja = WebServiceLocal.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano1, wn_codigoloja)
            Else
                tbVendas_loja = webService.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano1, wn_codigoloja)
            End If

            ' An empty year only sets wVazia and does not stop the remaining fetches. The error is
            ' raised after all merges, and series and captions are then left unchanged.
            If Rotinas.tb_Vazia(tbVendas_loja) Then
                wVazia = True
            Else
                popular_grafico(0)
            End If

            ' cmbQtde is read through Val: 1 adds the previous year, 2 adds two back and 3 adds
            ' three. The argument to popular_grafico is the year offset, 0 to 3.
            If Val(cmbQtde.EditValue) >= 1 Then
                If VariaveisPublicas.wc_tipoacesso = "D" Then
                    tbVendas_loja = WebServiceLocal.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano2, wn_codigoloja)
                Else
                    tbVendas_loja = webService.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano2, wn_codigoloja)
                End If
                If Rotinas.tb_Vazia(tbVendas_loja) Then
                    wVazia = True
                Else
                    popular_grafico(1)
                End If
            End If

            If Val(cmbQtde.EditValue) >= 2 Then
                If VariaveisPublicas.wc_tipoacesso = "D" Then
                    tbVendas_loja = WebServiceLocal.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano3, wn_codigoloja)
                Else
                    tbVendas_loja = webService.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano3, wn_codigoloja)
                End If
                If Rotinas.tb_Vazia(tbVendas_loja) Then
                    wVazia = True
                Else
                    popular_grafico(2)
                End If
            End If

            If Val(cmbQtde.EditValue) >= 3 Then
                If VariaveisPublicas.wc_tipoacesso = "D" Then
                    tbVendas_loja = WebServiceLocal.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano4, wn_codigoloja)
                Else
                    tbVendas_loja = webService.dsCR_vendas_loja_ano(VariaveisPublicas.wn_wregcliente, wn_ano4, wn_codigoloja)
                End If
                If Rotinas.tb_Vazia(tbVendas_loja) Then
                    wVazia = True
                Else
                    popular_grafico(3)
                End If
            End If

            ' Marks the added and edited rows as unchanged once every year has been merged.
            DsCR.grafico_loja.AcceptChanges()

            Rotinas.fechar_aguardando()

            If wVazia Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                filtrar_mes_ano = False
                Exit Function
            End If

            ' Series order is reversed against the year offset: the selected year is Series(3),
            ' Y-1 is Series(2), Y-2 is Series(1) and Y-3 is Series(0). Grid columns venda_mes,
            ' venda1, venda2 and venda3 follow the offset instead.
            ChartControl1.Series(3).Visible = True
            ChartControl1.Series(3).Name = "Vendas " & Rotinas.strzeron(wn_ano1, 4)
            GridView1.Columns("venda_mes").Caption = "Vendas " & Rotinas.strzeron(wn_ano1, 4)
            ' Reset to "-" so columns for years not requested lose the labels left by an earlier
            ' search.
            GridView1.Columns("venda1").Caption = "-"
            GridView1.Columns("venda2").Caption = "-"
            GridView1.Columns("venda3").Caption = "-"


            If Val(cmbQtde.EditValue) >= 1 Then
                ChartControl1.Series(2).Visible = True
                ChartControl1.Series(2).Name = "Vendas " & Rotinas.strzeron(wn_ano2, 4)
                GridView1.Columns("venda1").Caption = "Vendas " & Rotinas.strzeron(wn_ano2, 4)
            Else
                ChartControl1.Series(2).Visible = False
            End If

            If Val(cmbQtde.EditValue) >= 2 Then
                ChartControl1.Series(1).Visible = True
                ChartControl1.Series(1).Name = "Vendas " & Rotinas.strzeron(wn_ano3, 4)
                GridView1.Columns("venda2").Caption = "Vendas " & Rotinas.strzeron(wn_ano3, 4)
            Else
                ChartControl1.Series(1).Visible = False
            End If

            If Val(cmbQtde.EditValue) >= 3 Then
                ChartControl1.Series(0).Visible = True
                ChartControl1.Series(0).Name = "Vendas " & Rotinas.strzeron(wn_ano4, 4)
                GridView1.Columns("venda3").Caption = "Vendas " & Rotinas.strzeron(wn_ano4, 4)
            Else
                ChartControl1.Series(0).Visible = False
            End If

            filtrar_mes_ano = True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            filtrar_mes_ano = False
        End Try
    End Function
    ''' <summary>
    ''' For each fetched row, the month from mes_abreviado(mesvenda) is compared against the
    ''' fantasia column. On a match, total_venda is written to column wn_coluna + 1; otherwise a new
    ''' row is appended for that month. For example, offset 2 writes into column 3. New months are
    ''' appended in the order they first appear, so a month missing from the first year lands after
    ''' the others. It always returns True.
    ''' </summary>
    Public Function popular_grafico(wn_coluna As Integer) As Boolean
        Dim existe As Boolean
        Dim wd_indexmes As Integer
        Dim rowzin As DataRow
        Dim wd_diaHoje As Integer = Today.Day
        Dim wd_diaMes As Integer = Rotinas.ultimo_dia(Today).Day
        Dim wd_qtdedias As Integer = wd_diaMes - wd_diaHoje

        For wn_ix = 0 To tbVendas_loja.Rows.Count - 1
            rowzin = tbVendas_loja.Rows(wn_ix)

            existe = False
            For wd_indexmes = 0 To DsCR.grafico_loja.Rows.Count - 1
                ' Linear search over the existing month rows for every fetched row. Month names
                ' must come out of mes_abreviado identically for matches to happen.
                If Rotinas.mes_abreviado(rowzin.Item("mesvenda")) = DsCR.grafico_loja.Rows(wd_indexmes).Item("fantasia") Then
                    existe = True
                    ' A repeated month within one year overwrites the earlier value instead of
                    ' adding to it.
                    DsCR.grafico_loja.Rows(wd_indexmes).Item(wn_coluna + 1) = rowzin.Item("total_venda")
                    Exit For
                End If
            Next

            If existe = False Then
                DsCR.grafico_loja.Rows.Add()
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item("fantasia") = Rotinas.mes_abreviado(rowzin.Item("mesvenda"))
                DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1).Item(wn_coluna + 1) = rowzin.Item("total_venda")
            End If
            rowzin = Nothing

        Next

        popular_grafico = True

    End Function
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The caption text doubles as the toggle state, so these strings must match the ones set
        ' in Load and navImprimir.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' The grid is shown before printing, and the caption is updated so the toggle stays
        ' consistent.
        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True

        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas Anuais por Loja: " & cmbLoja.Text, False)

    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim nometarefa As String = ""

        ' Wraps the chart in a printable link with a fresh printing system. The chart is stretched
        ' to the page, printed landscape with 40-unit side margins, and shown in preview.
        Dim link1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link1.Component = ChartControl1

        AddHandler link1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' Set before CreateDocument, because the shared header handler runs while the document is
        ' being built.
        VariaveisPublicas.wc_auxtitulogrid = "Gráfico de Vendas por Loja"
        link1.Margins.Left = 40
        link1.Margins.Right = 40
        link1.Landscape = True

        link1.CreateDocument()
        link1.ShowPreview()

    End Sub
    ''' <summary>
    ''' Disposing the form is the exit path, since the close box is disabled.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub



End Class
