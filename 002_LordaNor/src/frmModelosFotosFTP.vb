' Loads lookup tables from the server, lets the user query active models with their colors and up
' to ten photo links, and shows them in a grid with a photo count per row. Load calls
' carregar_basicos, which fills dsTabelas, binds the lookups and picks the first brand.
' SimpleButton5 describes a SELECT through the tabelas_SELECT_* helpers and replaces tbModelos
' with the result, and conta_fotos then fills qtdfotos on each row. navFotos reads the selected
' row of tbModelos and resolves descriptions from dsTabelas, so it depends on both having been
' loaded.
Imports DevExpress.XtraNavBar

Public Class frmModelosFotosFTP
    ''' <summary>
    ''' Lookup tables from the server; they feed the binding sources and the description lookups in
    ''' navFotos_LinkClicked.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Result of the last search; grid rows are mapped back to it by index in navFotos_LinkClicked.
    ''' </summary>
    Dim tbModelos As New DataTable

    Private Sub frmModelosFotosFTP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Value 1 means filter by brand, which matches LookUpEdit1 being enabled on the next line.
        optMarca.EditValue = 1
        LookUpEdit1.Enabled = True
        tbModelos.Rows.Clear()
        DsProduto.modelo_foto.Rows.Clear()
        ' If the lookups cannot be loaded, the form disposes itself instead of staying open
        ' without them.
        If carregar_basicos() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carregar_basicos() As Boolean
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the call goes through WebServiceLocal; otherwise it goes
            ' through the SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(wn_wregcliente, 1)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.frmModelos_CarregaBasico(wn_wregcliente, 1)
            End If
            ' The wait indicator is closed here and also in the Catch block, so it is closed
            ' whether the call succeeds or throws.
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
                CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
                SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
                GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
                ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
                GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
                ' Preselects the first brand; if the marca table has no rows, Rows(0) throws and
                ' the Catch reports the error and returns False.
                LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' 0 means no brand filter; only when option 1 is chosen does the brand picked in
        ' LookUpEdit1 become the filter.
        Dim wc_marca As Integer = 0
        If optMarca.EditValue = 1 Then
            wc_marca = LookUpEdit1.EditValue
        End If
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' Prepares the six description tables that the inserts below fill and that are then sent
        ' to select_tabelas_padrao_unica.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "modelo", "modelo", 0)
        ' Placeholder column fixed at 0 by the query; the real count is computed on the client
        ' after the rows arrive.
        tabelas_SELECT_inserircampos(campos, "modelo", "cast(0 as int) as qtdfotos")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.codigo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_subcategoria")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_colecao")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.cor_aux")
        ' isnull turns missing links into '' so conta_fotos can compare each link with "" without
        ' meeting DBNull.
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(campos, "modelo", "isnull(modelo_cor_fotos.linkimg10,'') as linkimg10")
        ' The inner join gives one row per model color, so a model without colors does not appear.
        ' The left join keeps colors that have no photo record, and their links come back as ''.
        tabelas_SELECT_inserirjoin(join, "modelo", "inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "modelo", "left join modelo_cor_fotos on modelo_cor_fotos.cod_modelocor=modelo_cor.codigo")
        ' Only active models are listed, with or without the brand filter added below.
        tabelas_SELECT_inserirwhere(where, "modelo", "ativo", "Bit", 0, Today, "", 0, True, "=")
        If wc_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "modelo", "cod_marca", "Int", wc_marca, Today, "", 0, False, "=")
        End If
        ' Rows are ordered by model description, then by color.
        tabelas_SELECT_inserirorder(order, "modelo", "modelo.descricao")
        tabelas_SELECT_inserirorder(order, "modelo", "modelo_cor.cor_aux")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbModelos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbModelos = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            fechar_aguardando()
            ' The grid is rebound to the empty result before the error, so rows from an earlier
            ' search are not left on screen.
            If tb_Vazia(tbModelos) Then
                ModelofotoBindingSource.DataSource = tbModelos
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Example: a row whose linkimg01 and linkimg03 are set and whose other links are ''
            ' gets qtdfotos = 2.
            For xx As Integer = 0 To tbModelos.Rows.Count - 1
                With tbModelos.Rows(xx)
                    .Item("qtdfotos") = conta_fotos(xx)
                End With
            Next
            ' Marks the computed counts as unchanged, so the table holds no pending modifications
            ' after filling qtdfotos.
            tbModelos.AcceptChanges()
            ModelofotoBindingSource.DataSource = tbModelos
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the non-empty linkimg01 to linkimg10 columns of row wn_linha in tbModelos, so the
    ''' result is between 0 and 10.
    ''' </summary>
    Function conta_fotos(wn_linha As Integer) As Integer
        Dim qtd As Integer = 0
        With tbModelos.Rows(wn_linha)
            If .Item("linkimg01") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg02") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg03") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg04") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg05") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg06") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg07") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg08") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg09") <> "" Then
                qtd = qtd + 1
            End If
            If .Item("linkimg10") <> "" Then
                qtd = qtd + 1
            End If
        End With
        Return qtd
    End Function

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        ' Any option other than 1 disables the brand picker, and SimpleButton5 then searches every
        ' brand.
        If optMarca.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navFotos_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFotos.LinkClicked
        ' The checks run in order: configuration readable, photo folder set, valid grid row. Each
        ' failure stops before any state is changed.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' wn_linhadev gives the grid's selected row index, which is used directly as the index
        ' into tbModelos.
        With tbModelos.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            ' find_dataset looks up the description whose codigo matches the model's code in each
            ' lookup table.
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
        End With
        stDigital.so_exibir = False
        ' Disposing the default instance first means ShowDialog opens a fresh frmDigitalFotos
        ' instead of reusing an old one.
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid's current contents under the title "Modelos e Fotos".
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Modelos e Fotos", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
