' Shows, for each model-colour, the theoretical stock on a chosen past date, with the current
' stock and the sales, receipts, defects and outgoing and incoming transfers. Lookup tables for
' shop, brand, group, gender and category are loaded when the form opens. When wc_tipoacesso is
' "D" they come from direct calls, otherwise from the ServiceNVRetaguardaSoapClient web service.
' The search button first fills dsPadrao, whose "padrao" table has one row per model-colour and
' whose "estoqueatual" table holds the current stock, then loads the movement tables for the date
' and copies each table's quantities into the matching column of "padrao". carregar_estoque reads
' dsPadrao and assumes carregar_padrao has just filled it.
Imports LordaNor.WebServiceLocal
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraGrid
Imports System.Drawing.Imaging
Public Class frmCR_EstoquePassadoModelo
    ''' <summary>
    ''' Lookup tables filled by carregar_dataset and used as sources for the filter combos and their
    ''' binding sources.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbMarca As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbGenero As New DataTable
    Dim tbCategoria As New DataTable
    ''' <summary>
    ''' Holds the "padrao" and "estoqueatual" tables; the grid is bound to its "padrao" table after
    ''' each search.
    ''' </summary>
    Dim dsPadrao As New DataSet

    ''' <summary>
    ''' The grid layout is restored before any data loads; if the lookups fail, the form disposes
    ''' itself and returns so that no later line touches empty tables.
    ''' </summary>
    Private Sub frmCR_EstoquePassadoTeorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)
        If carregar_dataset() = False Then
            Me.Dispose()
            Return
        End If
        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ' A maximum of 0 keeps the bar empty until a search sets the real step count.
        ProgressBarControl1.Properties.Maximum = 0
        ProgressBarControl1.Properties.Minimum = 0

        dtInicio.DateTime = Today.AddMonths(-6)

        ' Rows(0) is safe only because carregar_dataset returns False on any empty table. The
        ' combos get a first value, but both options start at 2, so the combos stay disabled and
        ' no filter is sent.
        cmbLoja.EditValue = tbLoja.Rows(0).Item("codigo")
        cmbMarca.EditValue = tbMarca.Rows(0).Item("codigo")
        optLoja.EditValue = 2
        cmbLoja.Enabled = False
        optMarca.EditValue = 2
        cmbMarca.Enabled = False

    End Sub

    ''' <summary>
    ''' Returns True only when all five tables arrive with rows and are bound; any exception or
    ''' empty table shows an error and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean

        ' The old tables are cleared here, but the calls below replace the variables with the
        ' tables they return.
        tbLoja.Rows.Clear()
        tbMarca.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()
        tbCategoria.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                tbLoja = carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                tbMarca = carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbGrupo = carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
            Else
                Dim DsWeb As New ServiceNVRetaguardaSoapClient
                DsWeb = criar_obj_web(0)

                tbLoja = DsWeb.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "fantasia", "")
                tbMarca = DsWeb.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbGrupo = DsWeb.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = DsWeb.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = DsWeb.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
            End If
            fechar_aguardando()

            ' One empty table fails the whole load, even if the other four arrived.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbMarca) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbGenero) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If

            LojaBindingSource.DataSource = tbLoja
            MarcaBindingSource.DataSource = tbMarca
            GrupoBindingSource.DataSource = tbGrupo
            GeneroBindingSource.DataSource = tbGenero
            CategoriaBindingSource.DataSource = tbCategoria

            carregar_dataset = True

        Catch ex As Exception
            ' Closes the wait indicator on the exception path as well, since the normal close
            ' above may not have run.
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' Only option value 1 selects a single shop; any other value disables the combo, and the
    ''' loaders then send 0 for the shop.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged

        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If

    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged

        If optMarca.EditValue = 1 Then
            cmbMarca.Enabled = True
        Else
            cmbMarca.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Old tables are cleared first, and the movement load runs only if the base model-colour rows
    ''' loaded.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        dsPadrao.Tables.Clear()
        If carregar_padrao() = True Then
            carregar_estoque(dtInicio.DateTime, 1)
        End If

    End Sub

    ''' <summary>
    ''' Shop and brand are sent as 0 unless their option is 1. carregar_estoque derives them the
    ''' same way, so both calls use the same filters.
    ''' </summary>
    Function carregar_padrao() As Boolean

        Dim wn_loja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If

        Dim wn_marca As Integer = 0
        If optMarca.EditValue = 1 Then
            wn_marca = cmbMarca.EditValue
        End If

        Dim Ds As New DataSet
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsPadrao = dsCR_EstoquePassadoTeoricoPadraoModelo(wn_wregcliente, wn_loja, wn_marca)
            Else
                Dim DsWeb As New ServiceNVRetaguardaSoapClient
                DsWeb = criar_obj_web(0)
                dsPadrao = DsWeb.dsCR_EstoquePassadoTeoricoPadraoModelo(wn_wregcliente, wn_loja, wn_marca)
            End If

            fechar_aguardando()

            ' Only the table count is checked here; a "padrao" table with no rows still counts as
            ' success.
            If dsPadrao.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_padrao = False
                Exit Function
            End If

            carregar_padrao = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_padrao = False
        End Try
    End Function

    ''' <summary>
    ''' Merges the movement tables for wd_data into dsPadrao's "padrao" rows, using the same shop
    ''' and brand filters as carregar_padrao.
    ''' </summary>
    Function carregar_estoque(wd_data As Date, wn_tipo As Integer) As Boolean

        Dim wn_loja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If

        Dim wn_marca As Integer = 0
        If optMarca.EditValue = 1 Then
            wn_marca = cmbMarca.EditValue
        End If

        Dim Ds As New DataSet
        Dim wn_registros As Integer

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                Ds = dsCR_EstoquePassadoTeoricoModelo(wn_wregcliente, wd_data, wn_loja, wn_marca)
            Else
                Dim DsWeb As New ServiceNVRetaguardaSoapClient
                DsWeb = criar_obj_web(0)
                Ds = DsWeb.dsCR_EstoquePassadoTeoricoModelo(wn_wregcliente, wd_data, wn_loja, wn_marca)
            End If

            ' The wait indicator is closed here because Exit Function skips the close further
            ' down.
            If Ds.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_estoque = False
                Exit Function
            End If

            ' Six distribuir_valores passes each step once per "padrao" row, so 200 rows give a
            ' maximum of 1200.
            wn_registros = (dsPadrao.Tables("padrao").Rows.Count * 6)
            ProgressBarControl1.EditValue = 0
            ProgressBarControl1.Properties.Step = 1
            ProgressBarControl1.Properties.PercentView = True
            ProgressBarControl1.Properties.Maximum = wn_registros
            ProgressBarControl1.Properties.Minimum = 0

            ' "estoqueatual" comes from dsPadrao and the other five tables from Ds. Each string
            ' names both the source table and the "padrao" column it fills.
            distribuir_valores(dsPadrao.Tables("padrao"), dsPadrao.Tables("estoqueatual"), "estoqueatual")
            distribuir_valores(dsPadrao.Tables("padrao"), Ds.Tables("vendas"), "vendas")
            distribuir_valores(dsPadrao.Tables("padrao"), Ds.Tables("recebimentos"), "recebimentos")
            distribuir_valores(dsPadrao.Tables("padrao"), Ds.Tables("defeitos"), "defeitos")
            distribuir_valores(dsPadrao.Tables("padrao"), Ds.Tables("transferenciasaida"), "transferenciasaida")
            distribuir_valores(dsPadrao.Tables("padrao"), Ds.Tables("transferenciaentrada"), "transferenciaentrada")

            ' Puts the chosen date in this column's caption so the grid shows which date the stock
            ' refers to.
            GridView1.Columns("GridColumn3").Caption = "Estoque em " & format_data(dtInicio.DateTime)

            fechar_aguardando()

            ' Bound only after all six passes, so the grid shows the finished values.
            EstoqueteoricomodeloBindingSource.DataSource = dsPadrao.Tables("padrao")
            carregar_estoque = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_estoque = False
        End Try
    End Function

    ''' <summary>
    ''' For each row of tbVisual it scans every row of tbValores, so the cost is rows times values.
    ''' Matching is by cod_modelocor, and "quantidade" is written to wc_colunavisual. If several
    ''' value rows share a code, the last one wins; rows with no match keep their previous value.
    ''' Example: a padrao row with code 15 and a vendas row (15, quantidade 3) set that row's vendas
    ''' to 3.
    ''' </summary>
    Function distribuir_valores(tbVisual As DataTable, tbValores As DataTable, wc_colunavisual As String) As Boolean
        Dim l As Integer
        Dim k As Integer

        For l = 0 To tbVisual.Rows.Count - 1
            With tbVisual.Rows(l)
                For k = 0 To tbValores.Rows.Count - 1
                    If .Item("cod_modelocor") = tbValores.Rows(k).Item("cod_modelocor") Then
                        .Item(wc_colunavisual) = tbValores.Rows(k).Item("quantidade")
                    End If
                Next
            End With
            ' Steps once per visual row, whether or not it matched, so six calls fill the bar
            ' exactly.
            ProgressBarControl1.PerformStep()
            ProgressBarControl1.Update()
        Next
        ' Returns True in every case; a failure surfaces as an exception in the caller's Try.
        distribuir_valores = True
    End Function

    ''' <summary>
    ''' The printed title names the shop only when a single shop is selected.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If optLoja.EditValue = 1 Then
            ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque em " & format_data(dtInicio.DateTime) & " - Loja: " & cmbLoja.Text, True)
        Else
            ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque em " & format_data(dtInicio.DateTime), True)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saved under the form's name, the same key carregar_layout_grid uses on load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
