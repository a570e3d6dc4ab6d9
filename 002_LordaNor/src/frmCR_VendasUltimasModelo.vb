' Shows, for one chosen product model, its sales grouped by sale date, with average cost, average
' selling price and average markup. The user first picks the model in the modelos dialog, whose
' results come back through the shared stModelo structure and are stored in wn_codigomodelo. The
' query button then builds the SELECT description tables, runs them locally or through the web
' service, binds the result to the grid, and derives the averages from the grid's column
' summaries. Grid layouts can be saved and deleted under the form's name.
Imports System.ComponentModel
Imports DevExpress.Pdf.Native.BouncyCastle.Crypto.Paddings
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraPrinting.Native
Imports System.Drawing.Text


Public Class frmCR_VendasUltimasModelo
    Dim tbVendas_modelo As New DataTable
    ''' <summary>
    ''' Code of the model picked in the dialog; zero means none is selected yet, and the query
    ''' refuses to run.
    ''' </summary>
    Dim wn_codigomodelo As Integer

    ''' <summary>
    ''' Win32 class style CS_NOCLOSE, added in CreateParams so the window has no close box; the form
    ''' is left through navSair instead.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmCR_VendasUltimasModelo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Restores any saved column layout for this form before the fields are reset.
        carregar_layout_grid(GridView1, Me.Name)

        SpinEdit1.Value = 25
        lblMediaCusto.Text = ""
        lblMediaVenda.Text = ""
        lblMarkupMedio.Text = ""
        lblModelo.Text = ""
        wn_codigomodelo = 0
        tbVendas_modelo.Rows.Clear()

    End Sub
    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        ' stModelo is shared with frmModelos: confirma is cleared first, so a cancelled dialog
        ' leaves the current model unchanged, and a zero supplier filter is passed in.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            wn_codigomodelo = stModelo.cod_modelo
            lblModelo.Text = stModelo.descr_marca + " " + stModelo.descr_modelo + " " + stModelo.descr_genero
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If wn_codigomodelo = 0 Then
            mensagem("Atenção!", "Selecione o modelo para consulta clicando no botão BUSCAR.")
            Exit Sub
        End If

        ' Each of the six tables describes one part of the SELECT (tables, fields, joins, where,
        ' order, group) and is filled by the tabelas_SELECT helpers. The same set goes to both the
        ' local and the web query.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' Sets up the six description tables; every insert below depends on this running first.
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        ' The spin value is passed with the main table; how it limits the result is decided by the
        ' helper.
        Call tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item", SpinEdit1.Value)
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde) as qtde_venda")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        Call tabelas_SELECT_inserircampos(campos, "venda_item", "venda_cabec.dtvenda")

        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        ' Filters on the selected model with an integer equality test.
        Call tabelas_SELECT_inserirwhere(where, "venda_item", "modelo.codigo", "Int", wn_codigomodelo, Today(), "", 0, False, "=")

        Call tabelas_SELECT_inserirorder(order, "venda_item", "venda_cabec.dtvenda desc")
        Call tabelas_SELECT_inserirgroup(group, "venda_item", "venda_cabec.dtvenda")

        tbVendas_modelo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" runs the query in process; any other value sends the same tables to
            ' the web service.
            If wc_tipoacesso = "D" Then
                tbVendas_modelo = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbVendas_modelo = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error. The wait display is already closed, and the
            ' averages keep their earlier values.
            If tb_Vazia(tbVendas_modelo) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            UltimasvendasmodeloBindingSource.DataSource = tbVendas_modelo

            ' Averages are read from the grid's column summaries, so they must come after the
            ' binding above. For example, cost 500 over quantity 10 gives 50,00. Each division is
            ' guarded against a zero divisor.
            If GridView1.Columns("qtde_venda").SummaryItem.SummaryValue = 0 Then
                lblMediaCusto.Text = "0,00"
            Else
                lblMediaCusto.Text = Format(GridView1.Columns("total_custo").SummaryItem.SummaryValue / GridView1.Columns("qtde_venda").SummaryItem.SummaryValue, "n2")
            End If
            If GridView1.Columns("qtde_venda").SummaryItem.SummaryValue = 0 Then
                lblMediaVenda.Text = "0,00"
            Else
                lblMediaVenda.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("qtde_venda").SummaryItem.SummaryValue, "n2")
            End If
            If GridView1.Columns("total_custo").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedio.Text = "0,00"
            Else
                ' Markup is sales over cost, for example 800 / 500 gives 1,60.
                lblMarkupMedio.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("total_custo").SummaryItem.SummaryValue, "n2")
            End If

            GridView1.CollapseAllGroups()

        Catch ex As Exception
            ' Closes the wait display on failure too, so it does not stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printed title carries the model description on a second line.
        Call botao_imprimir(GridControl1, GridView1, "Últimos Dias de Venda por Referência/Modelo" + Chr(13) + Chr(10) + lblModelo.Text, False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
