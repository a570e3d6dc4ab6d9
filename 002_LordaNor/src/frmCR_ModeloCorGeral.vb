''' <summary>
''' Shows active model-color records, each with its model, brand, group, gender and category,
''' filtered by brand and/or by the brand's default supplier, and offers stock, price, cost and
''' photo actions on the selected row. On load the brand and supplier lookups are filled, and if
''' either comes back empty the form disposes itself. The search button fills six helper tables that
''' describe a SELECT, then runs it either locally or through the SOAP client, depending on
''' wc_tipoacesso. The result goes into tbModelo_cor_geral, which the grid is bound to. Each row
''' action copies five columns of the chosen row into the shared stModelo before opening a modal
''' form, so those forms read stModelo rather than the grid.
''' </summary>
Public Class frmCR_ModeloCorGeral
    Dim tbMarca As DataTable = New DataTable()
    Dim tbFornecedor As DataTable = New DataTable()
    ''' <summary>
    ''' Holds the last successful query result; the row actions index into it with the row number
    ''' from wn_linhadev, so it must stay in step with what the grid shows.
    ''' </summary>
    Public tbModelo_cor_geral As DataTable = New DataTable()

    'para removar o botao fechar do menu sistema
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds the constant to the window class style when the handle is created; leaving is then done
    ''' through the navSair link, which disposes the form.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCR_ModeloCorGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The saved grid layout is restored under the key Me.Name, the same key used by the save
        ' and delete layout buttons at the end of the class.
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        ' Starts with the brand filter on (1) and the supplier filter off (2); the lookup Enabled
        ' states are set to match, as the RadioGroup handlers would do.
        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False

        tbModelo_cor_geral.Rows.Clear()
        ' The form disposes itself during Load when the lookups fail, so it never stays open
        ' without brand and supplier data.
        If (carregar_dataset() = False) Then
            Me.Dispose()
        Else
            Call liberar_bloquear_botoes(Me.NavBarControl1)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when both lookup tables are non-empty and bound; on an empty table or any
    ''' exception it closes the wait indicator, shows the error and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbFornecedor.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarca = carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
            Else
                Dim cli As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one from criar_obj_web(0),
                ' so that factory decides the endpoint used.
                cli = criar_obj_web(0)
                tbMarca = cli.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = cli.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
            End If
            Call fechar_aguardando()
            ' Or evaluates both checks, and one empty table is enough to fail the load.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbFornecedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = tbMarca
            FornecedorBindingSource.DataSource = tbFornecedor
            ' Rows(0) is reached only after the emptiness check, so the first brand and the first
            ' supplier are preselected without an index error.
            LookUpEdit1.EditValue = tbMarca.Rows(0)("codigo")
            LookUpEdit2.EditValue = tbFornecedor.Rows(0)("codigo")

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Refuses a search with both options set to 1, so at most one of the brand or supplier
        ' conditions is added below; with both set to 2, only the active-model condition remains.
        If RadioGroup1.EditValue = 1 And RadioGroup2.EditValue = 1 Then
            mensagem("Atenção!", "Escolha MARCA ou FORNECEDOR PADRÃO.")
            Exit Sub
        End If

        ' These six tables describe the tables, columns, joins, conditions, ordering and grouping
        ' of one SELECT; tabelas_SELECT_criar prepares them and all six go together to
        ' select_tabelas_padrao_unica.
        Dim stSELECTtab As New DataTable("tabelas")
        Dim stSELECTcam As New DataTable("campos")
        Dim stSELECTjoi As New DataTable("join")
        Dim stSELECTwhe As New DataTable("where")
        Dim stSELECTord As New DataTable("order")
        Dim stSELECTgro As New DataTable("group")

        Call tabelas_SELECT_criar(stSELECTtab, stSELECTcam, stSELECTjoi, stSELECTwhe, stSELECTord, stSELECTgro)

        Call tabelas_SELECT_inserirtabela(stSELECTtab, "modelo_cor", "modelo_cor", 0)
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "marca.descricao as marca_descricao")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo.descricao as modelo_descricao")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "grupo.descricao as grupo_descricao")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "genero.descricao as genero_descricao")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "categoria.descricao as categoria_descricao")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.cor_aux")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.precocusto")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.precovenda")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.dtrecebepri")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.dtrecebeult")
        ' The aliases codigo_modelo, modelo_descricao, marca_descricao, genero_descricao and
        ' categoria_descricao are read back by name in the row actions; renaming one breaks those
        ' reads.
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo.codigo as codigo_modelo")
        Call tabelas_SELECT_inserircampos(stSELECTcam, "modelo_cor", "modelo_cor.codigo as codigo_modelocor")

        ' These are inner joins, so a modelo_cor row whose model lacks a matching brand, group,
        ' gender or category is left out of the result.
        Call tabelas_SELECT_inserirjoin(stSELECTjoi, "modelo_cor", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(stSELECTjoi, "modelo_cor", "inner join marca on modelo.cod_marca=marca.codigo")
        Call tabelas_SELECT_inserirjoin(stSELECTjoi, "modelo_cor", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        Call tabelas_SELECT_inserirjoin(stSELECTjoi, "modelo_cor", "inner join genero on modelo.cod_genero=genero.codigo")
        Call tabelas_SELECT_inserirjoin(stSELECTjoi, "modelo_cor", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        ' Every search keeps only models whose ativo bit equals True; the conditions below use the
        ' current lookup code and are added only when their option is 1.
        Call tabelas_SELECT_inserirwhere(stSELECTwhe, "modelo_cor", "modelo.ativo", "Bit", 0, Today, "", 0, True, "=")

        If RadioGroup1.EditValue = 1 Then
            Call tabelas_SELECT_inserirwhere(stSELECTwhe, "modelo_cor", "modelo.cod_marca", "Int", LookUpEdit1.EditValue, Today, "", 0, False, "=")
        End If
        If RadioGroup2.EditValue = 1 Then
            Call tabelas_SELECT_inserirwhere(stSELECTwhe, "modelo_cor", "marca.cod_fornecedorpadrao", "Int", LookUpEdit2.EditValue, Today, "", 0, False, "=")
        End If


        ' Results are sorted by brand, then model, group and gender descriptions.
        Call tabelas_SELECT_inserirorder(stSELECTord, "modelo_cor", "marca.descricao")
        Call tabelas_SELECT_inserirorder(stSELECTord, "modelo_cor", "modelo.descricao")
        Call tabelas_SELECT_inserirorder(stSELECTord, "modelo_cor", "grupo.descricao")
        Call tabelas_SELECT_inserirorder(stSELECTord, "modelo_cor", "genero.descricao")
        ' Keeps the previous result so that an empty answer does not leave the field pointing at a
        ' table the grid is not showing.
        Dim tbAnterior As DataTable = tbModelo_cor_geral
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' If this call throws, the assignment does not happen, so the field and the grid
                ' both keep the previous data.
                tbModelo_cor_geral = select_tabelas_padrao_unica(wn_wregcliente, stSELECTtab, stSELECTcam, stSELECTwhe, stSELECTjoi, stSELECTord, stSELECTgro)
            Else
                Dim cli As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cli = criar_obj_web(0)
                tbModelo_cor_geral = cli.select_tabelas_padrao_unica(wn_wregcliente, stSELECTtab, stSELECTcam, stSELECTwhe, stSELECTjoi, stSELECTord, stSELECTgro)
            End If
            Call fechar_aguardando()
            ' An empty table is treated as a failed query: the old table is put back, an error is
            ' shown and the binding is left as it was.
            If tb_Vazia(tbModelo_cor_geral) Then
                tbModelo_cor_geral = tbAnterior
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ModelocorgeralBindingSource.DataSource = tbModelo_cor_geral

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        ' linha_valida stops the action when GridView1 has no usable current row, before any index
        ' is taken.
        If (linha_valida(GridView1) = False) Then
            Exit Sub
        End If
        Call consultar_estoque(wn_linhadev(GridView1))
    End Sub

    Private Sub navPreco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPreco.LinkClicked
        If (linha_valida(GridView1) = False) Then
            Exit Sub
        End If
        Call editar_preco(wn_linhadev(GridView1))
    End Sub

    Private Sub navPrecoCusto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPrecoCusto.LinkClicked
        If (linha_valida(GridView1) = False) Then
            Exit Sub
        End If
        Call editar_preco_custo(wn_linhadev(GridView1))
    End Sub

    Private Sub navFoto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFoto.LinkClicked
        ' Checks run in order: the digital folder configuration must load, a photo folder must be
        ' set, and a row must be selected; only then is stModelo filled.
        If (verifica_nomes_pastas_digitais() = False) Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If (linha_valida(GridView1) = False) Then
            Exit Sub
        End If

        With tbModelo_cor_geral.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With

        ' Opens the photo form in view-only mode.
        stDigital.so_exibir = True '  se nao conseguir ver, olhar na hora que exibe o form de carregar fotos
        ' Disposing the default instance first makes ShowDialog create a new one, so the dialog
        ' starts from a clean state and reads the stModelo just set.
        Call frmDigitalFotos.Dispose()
        Call frmDigitalFotos.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Call botao_imprimir(GridControl1, GridView1, "Relação de Modelos", True)
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Each lookup is enabled only while its option is 1, which matches when its value is used
        ' in the search.
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Function consultar_estoque(wn_linha As Integer) As Boolean
        ' Fills the five stModelo fields from the given row; the index must be valid for
        ' tbModelo_cor_geral, which the caller checks with linha_valida.
        With tbModelo_cor_geral.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With
        ' As with the photo form, a new frmEstoque instance is shown each time; the return value
        ' is always True and the caller ignores it.
        Call frmEstoque.Dispose()
        Call frmEstoque.ShowDialog()
        Return True
    End Function

    Function editar_preco(wn_linha As Integer) As Boolean
        With tbModelo_cor_geral.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With
        ' wc_nomeform tells the price form which form opened it; this form is not disposed first,
        ' so the existing default instance is shown again.
        wc_nomeform = Me.Name
        Call frmConsultaPreco.ShowDialog()
        Return True
    End Function

    Function editar_preco_custo(wn_linha As Integer) As Boolean
        With tbModelo_cor_geral.Rows(wn_linha)
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
            stModelo.descr_categoria = .Item("categoria_descricao")
        End With
        ' Same pattern as editar_preco, for the cost form.
        wc_nomeform = Me.Name
        Call frmAlterarCusto.ShowDialog()
        Return True
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing is the exit path here, because the close button is removed at window creation.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves GridView1's current layout under this form's name, which the Load handler reads
        ' back.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the saved layout under the same key, so the next load of this form does not
        ' restore it.
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
