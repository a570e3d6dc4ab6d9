''' <summary>
''' Lists models with a flag showing whether each has photos, and opens the digital photo editor for
''' the selected one. On load, carregar_basicos fetches lookup tables (brand, category, subcategory,
''' genre, collection, group) and binds them to the lookups. The query button builds a SELECT
''' description with the tabelas_SELECT_* helpers and runs it into tbModelos, which feeds the grid.
''' Both calls go through WebServiceLocal when wc_tipoacesso is "D" and through a SOAP client
''' otherwise. The photo link passes the chosen row to frmDigitalFotos through stModelo and
''' stDigital, reads stDigital.temfoto back afterwards, and resolves descriptions from dsTabelas, so
''' the basics must load first.
''' </summary>
Public Class frmModelosFotos
    ''' <summary>
    ''' Lookup tables filled by carregar_basicos; navFotos later reads the marca, genero and
    ''' categoria tables from here to turn codes into descriptions.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Rows behind the grid; replaced each time the query button runs, and updated in place by the
    ''' photo link.
    ''' </summary>
    Dim tbModelos As New DataTable

    Private Sub frmModelosFotos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts with the brand filter on (option 1), so the lookup is enabled to match.
        optMarca.EditValue = 1
        LookUpEdit1.Enabled = True
        tbModelos.Rows.Clear()
        DsProduto.modelo_foto.Rows.Clear()
        ' carregar_basicos has already shown the error, so a failed load just closes the form.
        If carregar_basicos() = False Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False when the service sends no tables or any step throws; the wait indicator is
    ''' closed on both paths.
    ''' </summary>
    Public Function carregar_basicos() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(wn_wregcliente, 1)
            Else
                Dim WServiceLordaNorRetaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WServiceLordaNorRetaguarda = criar_obj_web(0)
                dsTabelas = WServiceLordaNorRetaguarda.frmModelos_CarregaBasico(wn_wregcliente, 1)
            End If
            fechar_aguardando()
            ' An empty DataSet counts as failure and is checked before any table is read by name.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            ' Preselects the first brand; if the marca table has no rows, Rows(0) throws and the
            ' Catch returns False.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim marca As Integer = 0
        ' marca stays 0 when the filter is off, and 0 below means no brand condition is added.
        If optMarca.EditValue = 1 Then marca = LookUpEdit1.EditValue

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "modelo", "modelo", 0)

        ' Placeholder text column that is filled in locally with SIM or NÃO after the query
        ' returns.
        tabelas_SELECT_inserircampos(campos, "modelo", "cast('' as varchar) as temfoto")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.codigo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_subcategoria")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_colecao")
        ' isnull turns the missing right side of the left join into 0, so a model without photos
        ' gets modelofoto 0.
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(digital_fotos.cod_modelo,0) as modelofoto")


        tabelas_SELECT_inserirjoin(join, "modelo", "left join digital_fotos on modelo.codigo=digital_fotos.cod_modelo")

        tabelas_SELECT_inserirwhere(where, "modelo", "ativo", "Bit", 0, Today, "", 0, True, "=")

        If marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "modelo", "cod_marca", "Int", marca, Today, "", 0, False, "=")
        End If

        ' Every selected column except the constant temfoto is grouped, which collapses several
        ' digital_fotos rows for one model into a single grid row.
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.codigo")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.descricao")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_subcategoria")
        tabelas_SELECT_inserirgroup(group, "modelo", "modelo.cod_colecao")
        tabelas_SELECT_inserirgroup(group, "modelo", "digital_fotos.cod_modelo")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbModelos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim WServiceLordaNorRetaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WServiceLordaNorRetaguarda = criar_obj_web(0)
                tbModelos = WServiceLordaNorRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' An empty result is reported as an error, and the grid keeps its previous data
            ' source.
            If tb_Vazia(tbModelos) Then
                Call erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Example: model 15 with a photo row returns modelofoto 15, so temfoto becomes "SIM";
            ' a model without one returns 0 and gets "NÃO".
            For i = 0 To tbModelos.Rows.Count - 1
                With tbModelos.Rows(i)
                    If .Item("modelofoto") = 0 Then
                        .Item("temfoto") = "NÃO"
                    Else
                        .Item("temfoto") = "SIM"
                    End If
                End With
            Next
            ' Marks the locally set temfoto values as unchanged before the table is bound.
            tbModelos.AcceptChanges()
            ModelofotoBindingSource.DataSource = tbModelos

        Catch ex As Exception
            fechar_aguardando()
            Call erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If optMarca.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        If verifica_nomes_pastas_digitais() = False Then
            Call erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        ' An empty photo folder means the digital folder is not configured, so the user is told
        ' where to set it and the editor is not opened.
        If stDigital.pasta_fotos = "" Then
            Call mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        ' Stops when no valid grid row is selected; wn_linhadev gives the tbModelos index for the
        ' grid's current row.
        If linha_valida(GridView1) = False Then Exit Sub
        With tbModelos.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            ' Codes from the row are turned into descriptions using the lookup tables loaded at
            ' startup.
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))

            If .Item("temfoto") = "SIM" Then
                stDigital.temfoto = True
            Else
                stDigital.temfoto = False
            End If
        End With

        stDigital.so_exibir = False

        ' Disposing the default instance first makes ShowDialog open a freshly created form.
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()

        ' Runs after the modal dialog closes, copying the editor's stDigital.temfoto into the same
        ' row so the grid shows the new state without requerying.
        With tbModelos.Rows(wn_linhadev(GridView1))
            If stDigital.temfoto = True Then
                .Item("temfoto") = "SIM"
            Else
                .Item("temfoto") = "NÃO"
            End If
        End With
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently shown, under the title "Modelos e Fotos".
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Modelos e Fotos", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
