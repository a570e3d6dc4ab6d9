' Sets up the stock query form. On load it restores the grid layout, resets the shared filter
' globals and option defaults, then calls carregar_dataset to fetch all lookup tables in one
' batched request and bind them to the pickers. If that load fails, the form disposes itself
' before the rest of setup runs. A user tied to a store is then locked to that store, and the
' filter button hands off to filtrar_consulta.
Imports DevExpress.XtraBars

Partial Public Class frmCR_Estoque
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The window flags are taken from the base and CP_NOCLOSE_BUTTON is OR'ed into the class
    ''' style, so any style bits the base already set are kept.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCR_Estoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The saved layout is applied first, keyed by the form name, so the caption changes made
        ' after loading override it.
        Call Rotinas.carregar_layout_grid(GridView1, MyBase.Name)

        fraColunasMarinho.Visible = False
        cmdMarinho.Visibility = BarItemVisibility.Never
        ' The Marinho frame and ribbon command start hidden and are shown only when
        ' wn_registrocliente equals 2063000.
        If wn_registrocliente = 2063000 Then
            fraColunasMarinho.Visible = True
            cmdMarinho.Visibility = BarItemVisibility.Always
        End If

        ' These shared globals are reset on each load. Brand filtering starts enabled (option 1),
        ' while supplier and store start off (option 2) with their pickers disabled.
        wn_codmarca = 0
        wn_codfornecedor = 0
        wn_codloja = 0
        wn_cor = 0
        optMarca.EditValue = 1
        LookUpEdit1.Enabled = True
        optFornecedor.EditValue = 2
        LookUpEdit2.Enabled = False
        optLoja.EditValue = 2
        cmbLoja.Enabled = False

        wn_filtroloja = 0
        wn_filtromarca = 0

        optDetalhado.EditValue = 1

        lblMarkupMedio.Text = ""
        lblMarkupMedioEfetivo.Text = ""

        wl_coragrupada = False
        optEstoqueZero.EditValue = 1

        optAtualizarColunas.EditValue = 1
        fraColunasMarinho.Text = "Atualizar Vendas"

        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today

        tbestoque_por_marca.Rows.Clear()

        ' Disposing here ends the form, so the grid captions, ribbon state and store lock below
        ' never run after a failed load.
        If Me.carregar_dataset = False Then
            Me.Dispose()
            Exit Sub
        End If
        optAtualizarColunas.Visible = True
        GridView1.Columns("unb_qtdreceber").Caption = "Pendente a Receber"
        GridView1.Columns("unb_datareceber").Caption = "Próximo Recebimento"

        Call Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)

        ' The codigo column is added only when the table has no schema yet, while its rows are
        ' cleared on every load.
        If tbEnvioLojas.Columns.Count = 0 Then tbEnvioLojas.Columns.Add("codigo", GetType(System.Int32))
        tbEnvioLojas.Rows.Clear()

        ' A nonzero store on the user forces the store option to 1 and disables both the option
        ' and its combo. The visible text is looked up in the loaded loja table.
        If stUsuario.cod_loja <> 0 Then
            optLoja.EditValue = 1
            optLoja.Enabled = False
            cmbLoja.Enabled = False
            cmbLoja.EditValue = stUsuario.cod_loja
            cmbLoja.Text = Rotinas.find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", stUsuario.cod_loja)
        End If

    End Sub

    Public Function carregar_dataset() As Boolean

        Dim tb As New dsApoio.TabelasSelectDataTable

        ' Each call queues one table request into tb, and all eight go to the server in a single
        ' call below. Only the loja request passes ativoretaguarda with 1; the others pass empty
        ' strings and zeros there.
        Rotinas.inserir_pedido_select(tb, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        Rotinas.inserir_pedido_select(tb, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")
        Rotinas.inserir_pedido_select(tb, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(tb, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(tb, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(tb, "subcategoria", "subcategoria", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(tb, "colecao", "colecao", "*", "", 0, "", 0, "codigo", "", "")
        Rotinas.inserir_pedido_select(tb, "fornecedor", "fornecedor", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")

        dsTabelas.Tables.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" uses WebServiceLocal; any other value uses the SOAP client built by
            ' criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tb)
            Else
                Dim ws As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, tb)
            End If
            Rotinas.fechar_aguardando()
            ' A reply with no tables is reported and treated as failure.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            FornecedorBindingSource.DataSource = dsTabelas.Tables("fornecedor")

            ' The first brand and the first supplier are preselected. If either table has no rows,
            ' Rows(0) throws and the Catch returns False.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            LookUpEdit2.EditValue = dsTabelas.Tables("fornecedor").Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it does not stay open after an
            ' exception.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click
        Me.filtrar_consulta()
    End Sub

End Class
