''' <summary>
''' Shows, for the store row selected in frmCR_ComprasGrafico, a chart and grid that compare
''' purchases with that store's target, spread over groups, genres or categories. Load copies the
''' store name, month/year, sales, target and their difference from the parent form's selected row,
''' so the parent must stay open with a row selected while this form is used. The refresh button
''' sets the title and grid caption from RadioGroup1, then carrega_grafico fetches a dataset into
''' dsGrafico and popular_grafico rebuilds the local grafico_loja table that the chart and grid
''' display. The nav links toggle the grid, print the grid or the chart, and close the form.
''' </summary>
Public Class frmCR_ComprasGraficoDetalhe


    ''' <summary>
    ''' Holds the service result between carrega_grafico and popular_grafico; popular_grafico
    ''' expects it to contain "vendas" and "compras" tables.
    ''' </summary>
    Dim dsGrafico As New DataSet

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds CP_NOCLOSE_BUTTON to the window class style, which removes the close command from the
    ''' window, so navSair is the way out.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCR_ComprasGraficoDetalhe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each value read from the parent comes from the row that wn_linhadev returns for its
        ' GridView1, so all labels describe the same store.
        RadioGroup1.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        navLista.Caption = "Visualizar Lista"
        With frmCR_ComprasGrafico
            LabelControl1.Text = .DsCR.grafico_loja.Rows(wn_linhadev(.GridView1))("fantasia")
            LabelControl2.Text = .cmbMes.Text & "/" & .cmbAno.Text
        End With
        With frmCR_ComprasGrafico.DsCR.grafico_loja.Rows(wn_linhadev(frmCR_ComprasGrafico.GridView1))
            LabelControl4.Text = Format(Math.Round(.Item("venda_mes"), 2), "n2")
            LabelControl5.Text = Format(Math.Round(.Item("meta"), 2), "n2")
            LabelControl6.Text = Format(Math.Round(.Item("meta") - .Item("venda_mes"), 2), "n2")
            ' The difference is target minus sales, so a negative value means sales passed the
            ' target. For example, a target of 1000 and sales of 1200 give -200, shown in red.
            If .Item("meta") - .Item("venda_mes") < 0 Then
                LabelControl6.ForeColor = Color.Red
            End If
        End With
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Only values 1, 2 and 3 change the title and caption; any other value keeps the previous
        ' text but still runs the query.
        Select Case RadioGroup1.EditValue
            Case 1
                ChartControl1.Titles(0).Text = "Guia de Compras por GRUPO"
                GridView1.Columns("fantasia").Caption = "GRUPO"
            Case 2
                ChartControl1.Titles(0).Text = "Guia de Compras por GÊNERO"
                GridView1.Columns("fantasia").Caption = "GÊNERO"
            Case 3
                ChartControl1.Titles(0).Text = "Guia de Compras por CATEGORIA"
                GridView1.Columns("fantasia").Caption = "CATEGORIA"
        End Select
        If carrega_grafico() = False Then
            Exit Sub
        End If
    End Sub
    Public Function carrega_grafico() As Boolean
        Dim wn_idloja As Integer
        Dim wd_primeiromes As Date
        Dim wd_ultimomes As Date
        Dim wd_inicio As Date
        Dim wd_final As Date
        ' The store code comes from the parent's selected row, and the month start is built as the
        ' text "01/month/year" and converted to Date using the current culture's date order.
        wn_idloja = frmCR_ComprasGrafico.DsCR.grafico_loja.Rows(wn_linhadev(frmCR_ComprasGrafico.GridView1))("codigo")
        wd_primeiromes = "01/" & frmCR_ComprasGrafico.cmbMes.EditValue & "/" & frmCR_ComprasGrafico.cmbAno.EditValue
        wd_ultimomes = ultimo_dia(wd_primeiromes)
        ' The local table is cleared before the query, so a failed query leaves the chart and grid
        ' empty.
        DsCR.grafico_loja.Rows.Clear()
        wd_inicio = data_sem_hora(dtInicio.DateTime)
        wd_final = data_sem_hora(dtFinal.DateTime)
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal; any other type creates the SOAP client
            ' through criar_obj_web(0). Both calls take the same arguments, including both forms'
            ' RadioGroup1 values.
            If wc_tipoacesso = "D" Then
                dsGrafico = WebServiceLocal.dsCR_compras_grafico_guia_data_compra_entrega(wn_wregcliente, wd_primeiromes, wd_ultimomes,
                             wd_inicio, wd_final, wn_idloja, RadioGroup1.EditValue, frmCR_ComprasGrafico.RadioGroup1.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsGrafico = ws.dsCR_compras_grafico_guia_data_compra_entrega(wn_wregcliente, wd_primeiromes, wd_ultimomes,
                             wd_inicio, wd_final, wn_idloja, RadioGroup1.EditValue, frmCR_ComprasGrafico.RadioGroup1.EditValue)
            End If
            fechar_aguardando()
            ' A dataset with no tables counts as failure: the user sees a message and the method
            ' returns False.
            If dsGrafico.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            popular_grafico()
            DsCR.grafico_loja.AcceptChanges()
            fechar_aguardando()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Public Function popular_grafico() As Boolean
        Dim wq, wi As Integer
        Dim wn As Double = 0
        Dim wp As Single
        ' The target of the store selected on the parent form, which is spread over the sales rows
        ' below.
        Dim wr As Single = frmCR_ComprasGrafico.DsCR.grafico_loja.Rows(wn_linhadev(frmCR_ComprasGrafico.GridView1))("meta")
        DsCR.grafico_loja.Rows.Clear()
        ' First pass sums valor_total over all sales rows to get the total that each row's share
        ' is measured against.
        For wq = 0 To dsGrafico.Tables("vendas").Rows.Count - 1
            With dsGrafico.Tables("vendas").Rows(wq)
                wn += .Item("valor_total")
            End With
        Next
        ' Each sales value is replaced by its share of the target. The percentage is rounded to
        ' two decimals first: with a total of 2000, a row of 500 is 25%, and a target of 8000
        ' gives 2000. A zero total makes every row 0.
        For wq = 0 To dsGrafico.Tables("vendas").Rows.Count - 1
            With dsGrafico.Tables("vendas").Rows(wq)
                If wn <> 0 Then wp = Math.Round((.Item("valor_total") * 100) / wn, 2) Else wp = 0
                wp = (wr * wp) / 100
                .Item("valor_total") = Math.Round(wp, 2)
            End With
        Next
        dsGrafico.Tables("vendas").AcceptChanges()
        ' The local table was cleared above, so the row just added has index wq and lines up with
        ' sales row wq.
        For wq = 0 To dsGrafico.Tables("vendas").Rows.Count - 1
            With dsGrafico.Tables("vendas").Rows(wq)
                DsCR.grafico_loja.Rows.Add()
                DsCR.grafico_loja.Rows(wq)("codigo") = .Item("codigo_geral")
                DsCR.grafico_loja.Rows(wq)("fantasia") = .Item("descricao_geral")
                DsCR.grafico_loja.Rows(wq)("venda_mes") = 0
                DsCR.grafico_loja.Rows(wq)("venda1") = 0
            End With
        Next
        DsCR.grafico_loja.AcceptChanges()
        ' Purchase codes that have no sales row are appended with zero values, so every code from
        ' either table appears once. The search is linear over the local rows.
        For wq = 0 To dsGrafico.Tables("compras").Rows.Count - 1
            With dsGrafico.Tables("compras").Rows(wq)
                Dim wachei As Boolean = False
                For wi = 0 To DsCR.grafico_loja.Rows.Count - 1
                    If .Item("codigo_geral") = DsCR.grafico_loja.Rows(wi)("codigo") Then
                        wachei = True
                        Exit For
                    End If
                Next
                If wachei = False Then
                    DsCR.grafico_loja.Rows.Add()
                    DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("codigo") = .Item("codigo_geral")
                    DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("fantasia") = .Item("descricao_geral")
                    DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("venda_mes") = 0
                    DsCR.grafico_loja.Rows(DsCR.grafico_loja.Rows.Count - 1)("venda1") = 0
                End If
            End With
        Next
        ' Only the first local row with a matching code is set; a null purchase total is stored as
        ' 0.
        For wq = 0 To dsGrafico.Tables("compras").Rows.Count - 1
            With dsGrafico.Tables("compras").Rows(wq)
                For wi = 0 To DsCR.grafico_loja.Rows.Count - 1
                    If .Item("codigo_geral") = DsCR.grafico_loja.Rows(wi)("codigo") Then
                        If IsDBNull(.Item("valor_total")) Then
                            DsCR.grafico_loja.Rows(wi)("venda_mes") = 0
                        Else
                            DsCR.grafico_loja.Rows(wi)("venda_mes") = .Item("valor_total")
                        End If
                        Exit For
                    End If
                Next
            End With
        Next
        ' venda1 receives the target share computed above, not the raw sales value, because the
        ' sales table was overwritten in place.
        For wq = 0 To dsGrafico.Tables("vendas").Rows.Count - 1
            With dsGrafico.Tables("vendas").Rows(wq)
                For wi = 0 To DsCR.grafico_loja.Rows.Count - 1
                    If .Item("codigo_geral") = DsCR.grafico_loja.Rows(wi)("codigo") Then
                        If IsDBNull(.Item("valor_total")) Then
                            DsCR.grafico_loja.Rows(wi)("venda1") = 0
                        Else
                            DsCR.grafico_loja.Rows(wi)("venda1") = .Item("valor_total")
                        End If
                        Exit For
                    End If
                Next
            End With
        Next
        DsCR.grafico_loja.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Printing the grid also makes it visible and sets the toggle caption to match.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True
        botao_imprimir(GridControl1, GridView1, ChartControl1.Titles(0).Text, False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim wc_cabecalho As String = ""
        Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        printableComponentLink1.Component = ChartControl1
        ' The header handler reads wc_auxtitulogrid, so the title is assigned before
        ' CreateDocument, when the header is drawn.
        AddHandler printableComponentLink1.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        wc_auxtitulogrid = ChartControl1.Titles(0).Text
        printableComponentLink1.Margins.Left = 40
        printableComponentLink1.Margins.Right = 40
        printableComponentLink1.Landscape = True
        printableComponentLink1.CreateDocument()
        printableComponentLink1.ShowPreview()
    End Sub

    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The toggle state is kept in the caption text itself, so these strings must match the
        ' ones set in Load and in navImprimir_LinkClicked.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it, since the close button is removed.
        Dispose()
    End Sub
End Class
