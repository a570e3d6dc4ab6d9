''' <summary>
''' Compares one product group's sales and stock with the overall totals for a chosen date range,
''' and shows the figures in labels and two-row chart tables. On load the date pickers are set from
''' Today through primeiro_dia and ultimo_dia, and carregar_datasets fills the group lookup; if that
''' fails, the form disposes itself. The search button runs Filtrar_Consulta, which fetches the
''' totals either locally or through the web service, depending on wc_tipoacesso. The two print
''' links preview one chart each, passing its frame caption through the shared wc_auxtitulogrid.
''' </summary>
Public Class frmCR_VendasEstoque_Grupo

    Dim tbGrupo As New DataTable

    Private Sub frmCR_VendasEstoque_Grupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        fraGrupo.Visible = False

        If carregar_datasets() = False Then
            ' Disposing inside Load closes the form before it is shown, so the user never sees an
            ' empty group list.
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Function carregar_datasets() As Boolean
        tbGrupo.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls the module-level function in-process. Any other value makes
            ' the same call through the SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbGrupo = carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
            Else
                Dim WS As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbGrupo = WS.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
            End If
            fechar_aguardando()

            If tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GrupoBindingSource.DataSource = tbGrupo
            ' Preselects the first group's codigo so that Filtrar_Consulta has a group code to
            ' send even if the user picks nothing.
            LookUpEdit3.EditValue = tbGrupo.Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' On failure the results frame is hidden, so figures from a previous search are not left
        ' on screen.
        If Not Filtrar_Consulta() Then
            fraGrupo.Visible = False
            Exit Sub
        End If
        fraGrupoVendaGeral.Text = "Vendas " & Trim(LookUpEdit3.Text)
        fraGrupoEstoqueGeral.Text = "Estoque " & Trim(LookUpEdit3.Text)
        fraVendasGrupo.Text = "Vendas " & Trim(LookUpEdit3.Text)
        fraEstoqueGrupo.Text = "Estoque " & Trim(LookUpEdit3.Text)
        fraGrupo.Visible = True
    End Sub

    Function Filtrar_Consulta() As Boolean

        ' The sales totals are Decimal, so the cents are kept exactly. The stock
        ' totals are Integer, so the conversions below round any fractional quantity.
        Dim vendasgeral As Decimal = 0D
        Dim estoquegeral = 0
        Dim vendasgrupo As Decimal = 0D
        Dim estoquegrupo = 0
        Dim tb_auxFiltro As New DataSet
        Dim data_inicio As Date = dtInicio.DateTime
        Dim data_fim As Date = dtFinal.DateTime
        Dim cod_grupo As Integer = LookUpEdit3.EditValue

        ' The chart tables are cleared before the query. The rows are later added and addressed by
        ' index 0 and 1, which only holds when each table starts empty.
        DsCR.comp_grupo_venda.Rows.Clear()
        DsCR.comp_grupo_estoque.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_auxFiltro = frmCR_GraficoComparativo_Filtrar(wn_wregcliente, data_inicio, data_fim, 0, 0, cod_grupo, 0, 0)
            Else
                Dim WS As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tb_auxFiltro = WS.frmCR_GraficoComparativo_Filtrar(wn_wregcliente, data_inicio, data_fim, 0, 0, cod_grupo, 0, 0)
            End If
            fechar_aguardando()

            ' A dataset with no tables counts as a failed query. A missing named table is caught
            ' later, in the second Try.
            If tb_auxFiltro.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Try

            ' Each figure comes from row 0 of its own named table. A missing table or an empty one
            ' throws, and that is reported through erro_comum.
            vendasgeral = tb_auxFiltro.Tables("venda_total").Rows(0).Item("venda_total")
            estoquegeral = tb_auxFiltro.Tables("estoque_total").Rows(0).Item("qtde_total")
            vendasgrupo = tb_auxFiltro.Tables("grupo_venda").Rows(0).Item("venda_total")
            estoquegrupo = tb_auxFiltro.Tables("grupo_estoque").Rows(0).Item("qtde_total")

            lblVendasGeral4.Text = Format(vendasgeral, "n2")
            lblEstoqueGeral4.Text = Format(estoquegeral, "n0")
            ' "Others" is the overall total minus the group. For example, overall 1000 with the
            ' group at 250 shows 750.
            lblVendasTotal4.Text = Format(vendasgeral - vendasgrupo, "n2")
            lblVendasGrupo.Text = Format(vendasgrupo, "n2")
            lblEstoqueTotal4.Text = Format(estoquegeral - estoquegrupo, "n0")
            lblEstoqueGrupo.Text = Format(estoquegrupo, "n0")

            ' This guard avoids dividing by zero, which throws for Decimal. With 250 of 1000, the
            ' share is 0.25, shown as 25 percent with two decimals.
            If vendasgeral = 0 Then
                lblGrupoPV.Text = Format(0, "p2")
            Else
                lblGrupoPV.Text = Format(vendasgrupo / vendasgeral, "p2")
            End If

            If estoquegeral = 0 Then
                lblGrupoPE.Text = Format(0, "p2")
            Else
                ' VB's "/" on two Integers returns a Double, so 100 of 400 gives 0.25 rather than
                ' truncating to 0.
                lblGrupoPE.Text = Format(estoquegrupo / estoquegeral, "p2")
            End If

            'Carrega Grafico de Marca de Vendas
            DsCR.comp_grupo_venda.Rows.Add()
            ' Row 0 holds the "others" slice and row 1 holds the selected group.
            DsCR.comp_grupo_venda.Rows(0).Item("marca") = "Total OUTRAS"
            DsCR.comp_grupo_venda.Rows(0).Item("vendas") = vendasgeral - vendasgrupo

            DsCR.comp_grupo_venda.Rows.Add()
            DsCR.comp_grupo_venda.Rows(1).Item("marca") = "Total " & Trim(LookUpEdit3.Text)
            DsCR.comp_grupo_venda.Rows(1).Item("vendas") = vendasgrupo

            'Carrega Grafico de Marca de Estoque

            DsCR.comp_grupo_estoque.Rows.Add()
            DsCR.comp_grupo_estoque.Rows(0).Item("marca") = "Estoque OUTRAS"
            ' The stock table uses the same marca/vendas columns as the sales table, so the
            ' quantity is stored under "vendas".
            DsCR.comp_grupo_estoque.Rows(0).Item("vendas") = estoquegeral - estoquegrupo

            DsCR.comp_grupo_estoque.Rows.Add()
            DsCR.comp_grupo_estoque.Rows(1).Item("marca") = "Estoque " & Trim(LookUpEdit3.Text)
            DsCR.comp_grupo_estoque.Rows(1).Item("vendas") = estoquegrupo

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub navImprimirVendas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirVendas.LinkClicked
        Dim msg As String = ""

        ' Each click builds a new PrintingSystem and link, so settings from one preview do not
        ' carry over to the next.
        Dim pcl1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        ChartControl8.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        AddHandler pcl1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        pcl1.Component = ChartControl8
        ' The shared title is set before CreateDocument, which builds the pages and raises the
        ' header event.
        wc_auxtitulogrid = fraGrupoVendaGeral.Text

        pcl1.Margins.Left = 40.0F
        pcl1.Margins.Right = 40.0F
        ' Landscape orientation and the 40-unit side margins leave the stretched chart a wide
        ' printable area.
        pcl1.Landscape = True

        pcl1.CreateDocument()
        pcl1.ShowPreview()

    End Sub

    Private Sub navImprimirEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEstoque.LinkClicked
        Dim msg As String = ""

        Dim pcl1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        ChartControl7.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        AddHandler pcl1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        pcl1.Component = ChartControl7
        wc_auxtitulogrid = fraGrupoEstoqueGeral.Text

        pcl1.Margins.Left = 40.0F
        pcl1.Margins.Right = 40.0F
        pcl1.Landscape = True

        pcl1.CreateDocument()
        pcl1.ShowPreview()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub frmCR_VendasEstoque_Grupo_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The splitter is placed at half of the width left after 140 is taken off. A width of 1140
        ' puts it at 500.
        SplitContainerControl1.SplitterPosition = (Me.Width - 140) / 2
    End Sub

End Class
