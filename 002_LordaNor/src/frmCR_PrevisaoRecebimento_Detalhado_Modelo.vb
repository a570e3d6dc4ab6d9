' Shows a grid of open purchase-order quantities grouped by brand and model, with a markup per row
' and an average markup label. The user filters by store, delivery-date range, genero and
' categoria. Load sets the defaults and fills the lookup lists through carregar_dataset, and the
' form closes if that fails. SimpleButton5 builds a grouped SELECT from six descriptor DataTables
' and runs it on the local or SOAP service, depending on wc_tipoacesso. It then fills markup
' client-side and reads grid summaries for the label.
Imports DevExpress.XtraNavBar

Public Class frmCR_PrevisaoRecebimento_Detalhado_Modelo

    ''' <summary>
    ''' Lookup source for LookUpEdit2; replaced wholesale by each service call in carregar_dataset,
    ''' so the binding source is re-pointed afterwards.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    Dim tbGenero As New DataTable
    Dim tbCategoria As New DataTable
    Dim tbRecebimento_detalhado As New DataTable
    Dim tbFornecedor As New DataTable


    ''' <summary>
    ''' OR-ing this window class style into ClassStyle removes the window's close button, leaving
    ''' navSair as the way to close the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property


    Private Sub frmCR_PrevisaoRecebimento_Detalhado_Modelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Name)

        ' Each radio group uses 1 for "filter by the chosen value" and 2 for "no filter"; the
        ' enabled state set here must match, because the SelectedIndexChanged handlers only fire
        ' on later changes.
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        ' The date range is preset from primeiro_dia and ultimo_dia of today and is active by
        ' default because RadioGroup3 starts at 1.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup3.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbRecebimento_detalhado.Rows.Clear()

        radioGenero.EditValue = 2
        cmbGenero.Enabled = False
        radioCategoria.EditValue = 2
        cmbCategoria.Enabled = False

        lblMarkupMedio.Text = ""

        ' Without lookup tables the filters cannot work, so a failed load disposes the form
        ' instead of leaving it half-filled.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If

    End Sub


    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' Values pass to and from frmPegaDataCompleta through the shared stPegaData; confirma is
        ' reset first so a cancelled dialog leaves both date pickers unchanged.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance first makes the following ShowDialog open a freshly
        ' created dialog.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all four lookup tables arrive non-empty and are bound; any exception
    ''' or empty table shows an error and returns False, with the waiting indicator closed on both
    ''' paths.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        tbGenero.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbFornecedor.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "codigo", "")
            Else
                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the instance created on this line.
                Dim webServiceNVRetaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webServiceNVRetaguarda = criar_obj_web(0)
                tbLoja_resumo = webServiceNVRetaguarda.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGenero = webServiceNVRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
                tbCategoria = webServiceNVRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
                tbFornecedor = webServiceNVRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "codigo", "")
            End If
            fechar_aguardando()

            ' One empty table is enough to abort, because the first-row preselection below would
            ' otherwise fail.
            If tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbGenero) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbFornecedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If

            LojaBindingSource.DataSource = tbLoja_resumo
            GeneroBindingSource.DataSource = tbGenero
            CategoriaBindingSource.DataSource = tbCategoria
            FornecedorBindingSource.DataSource = tbFornecedor

            ' The first row of each list is preselected so a combo already holds a code when its
            ' radio switches it on.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")
            cmbGenero.EditValue = tbGenero.Rows(0)("codigo")
            cmbCategoria.EditValue = tbCategoria.Rows(0)("codigo")

            carregar_dataset = True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Defaults cover every store and a wide date span, so a filter left at 2 keeps these
        ' bounds; a code of 0 means no condition is added for store, genero or categoria.
        Dim n_codigo_loja As Integer = 0
        Dim n_codigo_loja_fim As Integer = 99999
        Dim d_inicio As Date = "01/01/1980"
        Dim d_fim As Date = "01/01/2075"
        Dim n_cod_genero = 0
        Dim n_cod_categoria = 0


        If RadioGroup2.EditValue = 1 Then
            n_codigo_loja = LookUpEdit2.EditValue
            n_codigo_loja_fim = LookUpEdit2.EditValue
        End If

        If RadioGroup3.EditValue = 1 Then
            d_inicio = dtInicio.DateTime
            d_fim = dtFinal.DateTime
        End If

        If radioGenero.EditValue = 1 Then
            n_cod_genero = cmbGenero.EditValue
        End If

        If radioCategoria.EditValue = 1 Then
            n_cod_categoria = cmbCategoria.EditValue
        End If

        ' Six descriptor tables carry the query parts to select_tabelas_padrao_unica;
        ' tabelas_SELECT_criar must prepare them before any insert call.
        Dim tbTB As New DataTable("tabelas")
        Dim tbCP As New DataTable("campos")
        Dim tbJN As New DataTable("join")
        Dim tbWH As New DataTable("where")
        Dim tbOR As New DataTable("order")
        Dim tbGR As New DataTable("group")

        tabelas_SELECT_criar(tbTB, tbCP, tbJN, tbWH, tbOR, tbGR)

        tabelas_SELECT_inserirtabela(tbTB, "pedcompra_item", "pedcompra_item", 0)

        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "sum(pedcompra_item.saldo) as qtde_total")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "isnull(marca.cod_fornecedorpadrao,0) as fornecedor_codigo")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "pedcompra_item.precovenda")
        ' markup is selected as a zero placeholder so the column exists in the result and can be
        ' filled after the query returns.
        tabelas_SELECT_inserircampos(tbCP, "pedcompra_item", "CAST(0 AS decimal) AS markup")

        tabelas_SELECT_inserirjoin(tbJN, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbJN, "pedcompra_item", "inner join produto on pedcompra_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbJN, "pedcompra_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJN, "pedcompra_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJN, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Only items with a remaining saldo, a delivery date inside the inclusive range and a
        ' cod_status other than 3 are included.
        tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "pedcompra_item.saldo", "Int", 0, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, d_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, d_fim, "", 0, False, "<=")

        If n_codigo_loja <> 0 Then
            tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "pedcompra_item.cod_loja", "Int", n_codigo_loja, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "pedcompra.cod_status", "Int", 3, Today, "", 0, False, "<>")

        If n_cod_genero <> 0 Then
            tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "modelo.cod_genero", "Int", n_cod_genero, Today, "", 0, False, "=")
        End If

        If n_cod_categoria <> 0 Then
            tabelas_SELECT_inserirwhere(tbWH, "pedcompra_item", "modelo.cod_categoria", "Int", n_cod_categoria, Today, "", 0, False, "=")
        End If

        ' The grouping list repeats every non-aggregated selected field and adds
        ' pedcompra.codigopedido, so qtde_total is summed per order as well as per model and price
        ' pair.
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "marca.descricao")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "marca.cod_fornecedorpadrao")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserirgroup(tbGR, "pedcompra_item", "pedcompra.codigopedido")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRecebimento_detalhado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTB, tbCP, tbWH, tbJN, tbOR, tbGR)
            Else
                Dim webServiceNVRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webServiceNVRetaguarda = criar_obj_web(0)
                tbRecebimento_detalhado = webServiceNVRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tbTB, tbCP, tbWH, tbJN, tbOR, tbGR)
            End If
            fechar_aguardando()

            ' An empty result shows a message and leaves the grid bound to the previous data.
            If tb_Vazia(tbRecebimento_detalhado) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            RecebimentodetalhadoBindingSource.DataSource = tbRecebimento_detalhado

            ' Markup is sale price divided by cost, rounded to two places; for example a cost of
            ' 60 and a price of 150 give 2.5. Rows with a zero cost keep the 0 from the query,
            ' which avoids a division by zero.
            Dim n_cont As Integer
            For n_cont = 0 To tbRecebimento_detalhado.Rows.Count - 1
                Dim dr = tbRecebimento_detalhado.Rows(n_cont)
                If dr("precocusto") <> 0 And dr("precovenda") Then
                    dr("markup") = Math.Round(dr("precovenda") / dr("precocusto"), 2)
                End If
            Next
            ' Accepting the changes keeps the computed markup values from appearing as pending
            ' edits in the table.
            tbRecebimento_detalhado.AcceptChanges()

            ' The label shows the GridColumn6 summary divided by the GridColumn1 summary; a zero
            ' GridColumn1 summary shows "0,00" instead of dividing by zero.
            If GridView1.Columns("GridColumn1").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedio.Text = "0,00"
            Else
                lblMarkupMedio.Text = Format(GridView1.Columns("GridColumn6").SummaryItem.SummaryValue / GridView1.Columns("GridColumn1").SummaryItem.SummaryValue, "n2")
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next three keep each editor usable only while its radio is at 1,
    ''' matching the values SimpleButton5 reads.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        If RadioGroup3.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If
    End Sub

    Private Sub radioGenero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGenero.SelectedIndexChanged
        If radioGenero.EditValue = 1 Then
            cmbGenero.Enabled = True
        Else
            cmbGenero.Enabled = False
        End If
    End Sub

    Private Sub radioCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCategoria.SelectedIndexChanged
        If radioCategoria.EditValue = 1 Then
            cmbCategoria.Enabled = True
        Else
            cmbCategoria.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently laid out and filtered, under the given title.
        botao_imprimir(GridControl1, GridView1, "Previsão de Recebimento Detalahdo por Modelo", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saved and deleted layouts are keyed by the form's Name, the same key
        ' carregar_layout_grid reads on load.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub
End Class
