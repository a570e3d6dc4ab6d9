' Shows stock per store and model color, summed from the estoque table, with a brand filter, a
' supplier filter or no filter, and can add sales totals for a date range into the same grid. Each
' query is built as a set of helper tables through the Rotinas.tabelas_SELECT_* routines. When
' wc_tipoacesso equals "D" the call goes to WebServiceLocal; otherwise it goes to a SOAP client
' from Rotinas.criar_obj_web. The stock query stores its filter in wn_codmarca and
' wn_codfornecedor and fills tbestoque_por_marca. The sales merge reads both, so it does nothing
' until a stock query has run. The grid, the stock detail and the photo view all read the row at
' the grid's chosen index from the same table.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Resources
Public Class frmCR_EstoqueDetalhado

    ''' <summary>
    ''' Win32 class style that disables the window's close button, so the form is left through
    ''' navSair.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' ORs the style into the base class style so the other styles the base form sets stay
            ' in place.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property


    ''' <summary>
    ''' Set only by the stock query (SimpleButton5), never by the lookups directly; zero means no
    ''' brand filter is in force.
    ''' </summary>
    Private wn_codmarca As Integer
    ''' <summary>
    ''' Zero means no supplier filter; when both fields are zero the sales merge exits at once.
    ''' </summary>
    Private wn_codfornecedor As Integer

    Private tbMarca As New DataTable
    Private tbFornecedor As New DataTable

    ''' <summary>
    ''' Result of the last successful stock query and the grid's data source; each row carries a
    ''' "vendas" column that the sales merge overwrites.
    ''' </summary>
    Private tbestoque_por_marca As New DataTable


    Private Sub frmCR_EstoqueDetalhado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Restores the grid layout saved under this form's Name, the same key cmdSalvarLayout and
        ' cmdExcluirLayout use.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' Both filters start at zero so the sales button does nothing before the first stock
        ' query.
        wn_codmarca = 0
        wn_codfornecedor = 0
        tbestoque_por_marca.Rows.Clear()


        ' Default sales range runs from one calendar month before today up to today.
        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today


        ' Option 1 (brand) is the default, and the enabled state set here matches what
        ' optFiltro_SelectedIndexChanged sets for that option.
        optFiltro.EditValue = 1
        LookUpEdit2.Enabled = False
        LookUpEdit1.Enabled = True
        fraVendas.Visible = True


        ' If the lookup lists cannot be loaded the form disposes itself and returns before the
        ' navigation buttons are set up.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Call Rotinas.liberar_bloquear_botoes(NavBarControl1)


    End Sub

    ''' <summary>
    ''' Passes the current dates to frmPegaDataCompleta through VariaveisPublicas.stPegaData and
    ''' copies them back only when the dialog sets confirma to True.
    ''' </summary>
    Private Sub fraVendas_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraVendas.CustomButtonClick

        VariaveisPublicas.stPegaData.inicio = dtInicio.DateTime
        VariaveisPublicas.stPegaData.final = dtFinal.DateTime
        ' Reset first, so closing the dialog without confirming leaves both date editors
        ' unchanged.
        VariaveisPublicas.stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a freshly created form each
        ' time.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If VariaveisPublicas.stPegaData.confirma Then
            dtInicio.DateTime = VariaveisPublicas.stPegaData.inicio
            dtFinal.DateTime = VariaveisPublicas.stPegaData.final
        End If

    End Sub

    ''' <summary>
    ''' Loads the brand and supplier lists for the two lookups and selects each list's first row;
    ''' returns False on an empty list or an exception, after showing the error.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        tbMarca.Rows.Clear()
        tbFornecedor.Rows.Clear()

        Try

            Call Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")

            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                cliente = Rotinas.criar_obj_web(0)

                tbMarca = cliente.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = cliente.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")

            End If

            ' Closed before the checks so the error message is not shown while the wait indicator
            ' is still open.
            Call Rotinas.fechar_aguardando()

            'se alguma tabela estiver vazia provavelmente deu erro
            If Rotinas.tb_Vazia(tbMarca) Or Rotinas.tb_Vazia(tbFornecedor) Then
                ' An empty brand list or an empty supplier list alone is enough to fail the load.
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If

            MarcaBindingSource.DataSource = tbMarca
            FornecedorBindingSource.DataSource = tbFornecedor

            ' Row 0 always exists here because both tables passed the empty check above.
            LookUpEdit1.EditValue = tbMarca.Rows.Item(0).Item("codigo")
            LookUpEdit2.EditValue = tbFornecedor.Rows.Item(0).Item("codigo")

            carregar_dataset = True


        Catch ex As Exception

            ' Also closed in the exception path so a failed service call does not leave the
            ' indicator open.
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            carregar_dataset = False

        End Try

    End Function

    ''' <summary>
    ''' Builds and runs the grouped stock query for the filter chosen in optFiltro and binds the
    ''' result to the grid.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' CAMPOS A SERREM LISTADOS
        Call Rotinas.tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        Call Rotinas.tabelas_SELECT_inserirtabela(tbtabelas, "estoque", "estoque", 0)
        ' The only aggregate; every other field except the constant "vendas" column is repeated in
        ' the group list, so each result row is one store plus one model color with its prices.
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "sum(estoque.qtde) as total_estoque")

        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "loja.fantasia")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "loja.codigo as codigo_loja")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "marca.descricao as marca_descricao")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo.descricao as modelo_descricao")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "genero.descricao as genero_descricao")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "categoria.descricao as categoria_descricao")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.cor_aux")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.precovendainicial")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.precovenda")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.precocusto")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.dtrecebeult")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo.codigo as codigo_modelo")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "modelo_cor.codigo as codigo_modelocor")
        ' Integer column of zeros that SimpleButton1_Click later fills with sales totals.
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "estoque", "cast(0 as int) as vendas")

        ' All joins are inner, so stock rows without a matching store, model, brand, gender,
        ' category, product or model color are dropped.
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join loja on estoque.cod_loja=loja.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join marca on modelo.cod_marca=marca.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join genero on modelo.cod_genero=genero.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join produto on estoque.cod_produto=produto.codigo")
        ' Model color is reached through produto, not through modelo.
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "estoque", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        ' Option 1 filters on the brand in LookUpEdit1, option 2 on the brand's default supplier
        ' in LookUpEdit2, and option 3 adds no condition. The filter fields are updated here,
        ' before the query runs, so they change even if the query then fails.
        Select Case optFiltro.EditValue
            Case 1
                wn_codmarca = LookUpEdit1.EditValue
                wn_codfornecedor = 0
                Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "estoque", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
            Case 2
                wn_codmarca = 0
                wn_codfornecedor = LookUpEdit2.EditValue
                Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "estoque", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
            ' With both fields zero the sales merge is disabled for this result; fraVendas is also
            ' hidden for this option.
            Case 3
                wn_codmarca = 0
                wn_codfornecedor = 0
        End Select

        ' Must list the same non-aggregated expressions as the field list above, or the grouped
        ' SELECT is invalid.
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "loja.fantasia")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "loja.codigo")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "marca.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "genero.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "categoria.descricao")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.cor_aux")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.precovendainicial")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.precovenda")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.precocusto")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.dtrecebeult")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo.codigo")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "estoque", "modelo_cor.codigo")

        Try

            Call Rotinas.exibir_aguardando()

            Dim tbconsulta As DataTable
            If wc_tipoacesso = "D" Then
                tbconsulta = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                cliente = Rotinas.criar_obj_web(5)
                tbconsulta = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If

            Call Rotinas.fechar_aguardando()

            'se alguma tabela estiver vazia provavelmente deu erro
            If Rotinas.tb_Vazia(tbconsulta) Then
                ' The previous grid contents stay bound, but wn_codmarca and wn_codfornecedor
                ' already hold the new filter.
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Replacing the table drops any sales values merged into the previous result.
            tbestoque_por_marca = tbconsulta

            EstoquedetalhadopormarcaBindingSource.DataSource = tbestoque_por_marca

        Catch ex As Exception

            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)

        End Try
    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        ' Does nothing when the grid has no valid focused row.
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If
        consultar_estoque(Rotinas.wn_linhadev(GridView1))
    End Sub

    ''' <summary>
    ''' Copies the model code and descriptions from table row wn_linha into stModelo and then opens
    ''' frmEstoque; always returns True. The index must be a position in tbestoque_por_marca, which
    ''' is what wn_linhadev supplies to both callers.
    ''' </summary>
    Public Function consultar_estoque(wn_linha As Integer) As Boolean

        Dim row As DataRow = tbestoque_por_marca.Rows(wn_linha)
        stModelo.cod_modelo = row("codigo_modelo")

        stModelo.descr_modelo = row("modelo_descricao")
        stModelo.descr_marca = row("marca_descricao")
        stModelo.descr_genero = row("genero_descricao")
        stModelo.descr_categoria = row("categoria_descricao")


        row = Nothing

        ' Same dispose-then-show pattern as the date dialog, so frmEstoque opens as a new
        ' instance.
        frmEstoque.Dispose()
        frmEstoque.ShowDialog()

        Return True

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid with the given title; the True argument is passed through to
        ' ImpressaoDev.botao_imprimir.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relatório de Estoque Detalhado por Loja", True)
    End Sub

    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked

        ' Checked in order: the digital folder settings, then a non-empty photo folder path, then
        ' a valid grid row. Each failed check stops the handler.
        If Not verifica_nomes_pastas_digitais() Then
            Call erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Fills stModelo the same way as consultar_estoque before opening the photo form.
        Dim row As DataRow = tbestoque_por_marca.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = row("codigo_modelo")

        stModelo.descr_modelo = row("modelo_descricao")
        stModelo.descr_marca = row("marca_descricao")
        stModelo.descr_genero = row("genero_descricao")
        stModelo.descr_categoria = row("categoria_descricao")

        row = Nothing

        ' Set before the dialog opens, together with the stModelo fields above.
        stDigital.so_exibir = True

        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Sums sold quantity per store and model color within the date range, under the same brand or
    ''' supplier filter as the last stock query, and writes each total into the matching grid row's
    ''' "vendas" column.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' No stock query has run yet, or the last one used option 3.
        If wn_codmarca = 0 And wn_codfornecedor = 0 Then Exit Sub


        Dim tbvendas As New DataTable
        Dim dtInic As Date = data_sem_hora(dtInicio.DateTime)
        Dim dtFim As Date = data_sem_hora(dtFinal.DateTime)

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        Call Rotinas.tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        Call Rotinas.tabelas_SELECT_inserirtabela(tbtabelas, "venda_item", "venda_item", 0)

        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "venda_item", "sum(venda_item.qtde) as total_venda")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "venda_item", "venda_cabec.cod_loja")
        Call Rotinas.tabelas_SELECT_inserircampos(tbcampos, "venda_item", "produto.cod_modelocor")

        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")

        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call Rotinas.tabelas_SELECT_inserirjoin(tbjoin, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")

        Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, dtInic, "", 0, False, ">=")
        ' Both bounds are inclusive; each date first passes through data_sem_hora.
        Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, dtFim, "", 0, False, "<=")


        ' Brand takes precedence; otherwise the supplier code is used. Only one of the two can be
        ' nonzero after SimpleButton5_Click.
        If wn_codmarca <> 0 Then
            Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "modelo.cod_marca", "Int", wn_codmarca, Today, "", 0, False, "=")
        Else
            Call Rotinas.tabelas_SELECT_inserirwhere(tbwhere, "venda_item", "marca.cod_fornecedorpadrao", "Int", wn_codfornecedor, Today, "", 0, False, "=")
        End If

        ' Grouping by store and model color gives at most one sales row per pair, which the merge
        ' loop below relies on.
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "venda_item", "venda_cabec.cod_loja")
        Call Rotinas.tabelas_SELECT_inserirgroup(tbgroup, "venda_item", "produto.cod_modelocor")

        Try

            Call Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbvendas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                cliente = Rotinas.criar_obj_web(0)
                tbvendas = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If

            'se alguma tabela estiver vazia provavelmente deu erro
            If Rotinas.tb_Vazia(tbvendas) Then
                Call Rotinas.fechar_aguardando()
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            Dim i, j As Integer
            ' Zeroes every row first so pairs with no sales in this range don't keep totals from
            ' an earlier run.
            For i = 0 To tbestoque_por_marca.Rows.Count - 1
                Dim row As DataRow = tbestoque_por_marca.Rows(i)
                row("vendas") = 0
                row = Nothing
            Next

            ' Nested scan of stock rows times sales rows. For example, a stock row with
            ' codigo_loja 3 and codigo_modelocor 120 takes total_venda 7 from the sales row with
            ' cod_loja 3 and cod_modelocor 120, then stops scanning for that stock row.
            For i = 0 To tbestoque_por_marca.Rows.Count - 1
                Dim row As DataRow = tbestoque_por_marca.Rows(i)

                For j = 0 To tbvendas.Rows.Count - 1
                    If row("codigo_loja") = tbvendas.Rows(j)("cod_loja") And row("codigo_modelocor") = tbvendas.Rows(j)("cod_modelocor") Then
                        row("vendas") = tbvendas.Rows(j)("total_venda")
                        Exit For
                    End If
                Next
                row = Nothing
            Next

            ' Marks the edited rows as unchanged; the bound grid already shows the new values.
            tbestoque_por_marca.AcceptChanges()


            Call Rotinas.fechar_aguardando()


        Catch ex As Exception

            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Only switches which lookup is enabled and whether the sales frame shows; the filter fields
    ''' change only when the stock query runs again.
    ''' </summary>
    Private Sub optFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFiltro.SelectedIndexChanged
        Select Case optFiltro.EditValue
            Case 1
                LookUpEdit1.Enabled = True
                LookUpEdit2.Enabled = False
                fraVendas.Visible = True
            Case 2
                LookUpEdit1.Enabled = False
                LookUpEdit2.Enabled = True
                fraVendas.Visible = True
            Case 3
                LookUpEdit1.Enabled = False
                LookUpEdit2.Enabled = False
                fraVendas.Visible = False
        End Select
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' The only way out of the form, since its close button is disabled.
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the same Name key that the Load handler reads.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
