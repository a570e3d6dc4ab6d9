''' <summary>
''' Shows the third level of a stock-and-sales drill-down: models of the group picked on
''' frmCR_EstoqueVendasCascata and the category picked on frmCR_EstoqueVendasCascata2, each with a
''' per-store breakdown. On load, filtrar_consulta describes four SELECTs in shared DataTables and
''' sends them in one request: model stock, model-and-store stock, model sales in the date range,
''' and model-and-store sales. It stores the result in dsGrupo. incluir_vendas_no_estoque then
''' merges each sales table into its stock table, and excluir_estoque_vendas_zero can drop empty
''' rows. A relation then links model rows to store rows for the master-detail grid, and row buttons
''' pass the selected model to follow-up dialogs through stModelo.
''' </summary>
Public Class frmCR_EstoqueVendasCascata3
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the four result tables returned by the server (estoque_pai, estoque_filho, venda_item,
    ''' venda_item_filho) plus the DetalheLoja relation; the grid bindings and every row handler
    ''' read from it.
    ''' </summary>
    Public dsGrupo As New DataSet
    Private Sub frmCR_EstoqueVendasCascata3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the grid layout saved under this form's name, the same key the save and delete
        ' layout buttons use.
        carregar_layout_grid(GridView1, Me.Name)

        ' Places the window 100 pixels in from each edge of the primary screen, e.g. on a
        ' 1920x1080 screen the form is 1720x880 at (100,100).
        Dim dist = 100
        Dim tela As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(dist, dist)
        Me.Size = New Size(tela.Width - 2 * dist, tela.Height - 2 * dist)

        ' The header reads the selected rows of the first- and second-level grids, so those forms
        ' must still hold their data and selection while this one loads; filtrar_consulta reads
        ' the same rows for the group and category codes.
        lblTopo.Text = "GRUPO: " & frmCR_EstoqueVendasCascata.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata.GridView1))("descricao")
        lblTopo.Text = lblTopo.Text + " - CATEGORIA: " & frmCR_EstoqueVendasCascata2.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata2.GridView1))("descricao")

        ' Lookup tables come from the first-level form's dsTabelas, letting the grid show
        ' descriptions for the code columns of brand, gender, subcategory and collection.
        MarcaBindingSource1.DataSource = frmCR_EstoqueVendasCascata.dsTabelas.Tables("marca")
        GeneroBindingSource1.DataSource = frmCR_EstoqueVendasCascata.dsTabelas.Tables("genero")
        SubcategoriaBindingSource.DataSource = frmCR_EstoqueVendasCascata.dsTabelas.Tables("subcategoria")
        ColecaoBindingSource.DataSource = frmCR_EstoqueVendasCascata.dsTabelas.Tables("colecao")
        ' A failed or empty query disposes the form during Load; filtrar_consulta has already
        ' shown the error message.
        If filtrar_consulta() = False Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only after the data has been loaded, merged, related and bound; any failure
    ''' returns False.
    ''' </summary>
    Function filtrar_consulta() As Boolean
        ' The date range filters only the two sales queries; the stock queries have no date
        ' condition.
        Dim wdt_venda_inicial As Date = frmCR_EstoqueVendasCascata.dtInicio.DateTime
        Dim wdt_venda_final As Date = frmCR_EstoqueVendasCascata.dtFinal.DateTime
        ' Zero means no filter: brand and gender codes are read only when the matching option on
        ' the first-level form is 1, and later conditions are added only for non-zero codes.
        Dim wn_marca As Integer = 0
        Dim wn_genero As Integer = 0
        If frmCR_EstoqueVendasCascata.optMarca.EditValue = 1 Then
            wn_marca = frmCR_EstoqueVendasCascata.cmbMarca.EditValue
        End If
        If frmCR_EstoqueVendasCascata.optGenero.EditValue = 1 Then
            wn_genero = frmCR_EstoqueVendasCascata.cmbGenero.EditValue
        End If

        ' Group and category codes are the codigo_pai of the rows selected on the two previous
        ' levels.
        Dim gi_codgrupo As Integer = frmCR_EstoqueVendasCascata.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata.GridView1))("codigo_pai")
        Dim gi_codcateg As Integer = frmCR_EstoqueVendasCascata2.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata2.GridView1))("codigo_pai")
        ' Each entry in these six tables is tagged with a result-table name, so one request
        ' carries four separate queries; dbOrder gets no entries, so no ordering is requested.
        Dim dbTabelas As New DataTable("tabelas")
        Dim dbCampos As New DataTable("campos")
        Dim dbJoin As New DataTable("join")
        Dim dbWhere As New DataTable("where")
        Dim dbOrder As New DataTable("order")
        Dim dbGroup As New DataTable("group")
        tabelas_SELECT_criar(dbTabelas, dbCampos, dbJoin, dbWhere, dbOrder, dbGroup)

        ' estoque_pai sums stock per model across all stores, reading from the estoque table.
        tabelas_SELECT_inserirtabela(dbTabelas, "estoque", "estoque_pai", 0)
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.codigo as codigo_pai")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.descricao")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.cod_subcategoria")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "modelo.cod_colecao")

        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        ' Zero sales columns give the stock rows the same columns as the sales rows, so
        ' incluir_vendas_no_estoque can later copy sales figures into them.
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_pai", "cast(0 as decimal) as valorvendas")

        tabelas_SELECT_inserirjoin(dbJoin, "estoque_pai", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "estoque_pai", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "estoque_pai", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        ' Integer conditions pass the value in the integer slot and Today in the date slot; the
        ' date conditions further down do the reverse, passing 0 and the date.
        tabelas_SELECT_inserirwhere(dbWhere, "estoque_pai", "modelo.cod_grupo", "Int", gi_codgrupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dbWhere, "estoque_pai", "modelo.cod_categoria", "Int", gi_codcateg, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "estoque_pai", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "estoque_pai", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        ' Every non-aggregated field selected above must also be grouped here, or the SQL grouping
        ' fails; adding a field to dbCampos means adding it here too.
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.codigo")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.descricao")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.cod_subcategoria")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_pai", "modelo.cod_colecao")

        'consulta do estoque por modelo e loja
        tabelas_SELECT_inserirtabela(dbTabelas, "estoque", "estoque_filho", 0)

        ' estoque_filho repeats the stock totals split per store; codigo_filho is the model code
        ' that the DetalheLoja relation and the merge match on.
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "modelo.codigo as codigo_filho")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "modelo.descricao")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "loja.codigo as cod_loja")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(dbCampos, "estoque_filho", "cast(0 as decimal) as valorvendas")

        tabelas_SELECT_inserirjoin(dbJoin, "estoque_filho", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "estoque_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "estoque_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "estoque_filho", "inner join loja on estoque.cod_loja=loja.codigo")

        tabelas_SELECT_inserirwhere(dbWhere, "estoque_filho", "modelo.cod_grupo", "Int", gi_codgrupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dbWhere, "estoque_filho", "modelo.cod_categoria", "Int", gi_codcateg, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "estoque_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "estoque_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(dbGroup, "estoque_filho", "modelo.codigo")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_filho", "modelo.descricao")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(dbGroup, "estoque_filho", "loja.codigo")

        'consulta das vendas por modelo cabec
        tabelas_SELECT_inserirtabela(dbTabelas, "venda_item", "venda_item", 0)

        ' The sales queries select modelo.descricao, so rows that incluir_vendas_no_estoque
        ' creates from them carry the model description.
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.codigo as codigo_pai")
        ' venda_item totals sales per model with the same descriptive columns as estoque_pai, so
        ' an unmatched sales row can become a complete model row.
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.descricao")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.cod_subcategoria")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "modelo.cod_colecao")

        ' Revenue uses precoliquido and cost uses precocusto from each sale line, so sales cost
        ' comes from the sale rather than from modelo_cor.
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")

        tabelas_SELECT_inserirjoin(dbJoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")

        ' Both bounds are inclusive (>= start and <= end).
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdt_venda_inicial, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdt_venda_final, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "modelo.cod_grupo", "Int", gi_codgrupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "modelo.cod_categoria", "Int", gi_codcateg, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "venda_item", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.codigo")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.cod_subcategoria")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item", "modelo.cod_colecao")

        ' venda_item_filho totals sales per model and store.
        tabelas_SELECT_inserirtabela(dbTabelas, "venda_item", "venda_item_filho", 0)

        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "modelo.codigo as codigo_filho")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "modelo.descricao")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "loja.codigo as cod_loja")

        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(dbCampos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")

        tabelas_SELECT_inserirjoin(dbJoin, "venda_item_filho", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item_filho", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' The store of a sale comes from venda_cabec.cod_loja, while the stock store comes from
        ' estoque.cod_loja; the merge matches on these cod_loja values.
        tabelas_SELECT_inserirjoin(dbJoin, "venda_item_filho", "inner join loja on venda_cabec.cod_loja=loja.codigo")

        tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wdt_venda_inicial, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wdt_venda_final, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "modelo.cod_grupo", "Int", gi_codgrupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "modelo.cod_categoria", "Int", gi_codcateg, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(dbWhere, "venda_item_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(dbGroup, "venda_item_filho", "modelo.codigo")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item_filho", "modelo.descricao")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(dbGroup, "venda_item_filho", "loja.codigo")

        Try
            ' The wait indicator is closed both after the request and in the Catch, so an
            ' exception does not leave it open.
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type calls the SOAP client
            ' returned by criar_obj_web(0). Both receive the client registration number and the
            ' six description tables.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsGrupo = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dbTabelas, dbCampos, dbWhere, dbJoin, dbOrder, dbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsGrupo = ws.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dbTabelas, dbCampos, dbWhere, dbJoin, dbOrder, dbGroup)
            End If
            fechar_aguardando()

            ' A DataSet with no tables is treated as a server failure.
            If dsGrupo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Parent merge matches on model code only; the child merge matches on model code and
            ' store. Both run before the zero filter so rows that have only sales are judged with
            ' their sales figures.
            incluir_vendas_no_estoque("estoque_pai", "venda_item", "codigo_pai", "codigo_pai", False)
            incluir_vendas_no_estoque("estoque_filho", "venda_item_filho", "codigo_filho", "codigo_filho", True)
            If frmCR_EstoqueVendasCascata.optEstoqueVendaZero.EditValue = 1 Then
                excluir_estoque_vendas_zero()
            End If

            ' Adding the relation creates constraints, so a store row whose model has no parent
            ' row, or a repeated parent code, raises an exception that the Catch reports; the zero
            ' filter keeps parents that still have children for this reason.
            If dsGrupo.Relations.Count = 0 Then
                dsGrupo.Relations.Add("DetalheLoja", dsGrupo.Tables("estoque_pai").Columns("codigo_pai"), dsGrupo.Tables("estoque_filho").Columns("codigo_filho"))
            End If

            ' Parent and child tables bound to separate sources drive the master grid and its
            ' store detail.
            PaigrupoBindingSource.DataSource = dsGrupo.Tables("estoque_pai")
            BindingSource1.DataSource = dsGrupo.Tables("estoque_filho")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Removes rows whose stock and sales quantities are both zero, children first, then parents
    ''' that have no child left. Loops run backwards because Delete removes newly added rows at
    ''' once, shifting later indices.
    ''' </summary>
    Function excluir_estoque_vendas_zero() As Boolean
        Dim pos As Integer
        Dim posi As Integer = -1
        For pos = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_filho").Rows(pos)
                ' Only quantities count: a row with qtdestoque 0 and qtdvendas 3 stays, whatever
                ' its cost and value.
                If .Item("qtdestoque") = 0 And .Item("qtdvendas") = 0 Then
                    .Delete()
                End If
            End With
        Next
        ' Committing the child deletions before the parent pass removes deleted rows from the
        ' collection, so verifica_nao_tem_filho never reads a deleted row, which would throw.
        dsGrupo.Tables("estoque_filho").AcceptChanges()
        For pos = dsGrupo.Tables("estoque_pai").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_pai").Rows(pos)
                If .Item("qtdestoque") = 0 And .Item("qtdvendas") = 0 Then
                    ' A parent with zero totals stays while any store row for its model remains,
                    ' keeping the parent the relation needs.
                    If verifica_nao_tem_filho(.Item("codigo_pai")) Then
                        .Delete()
                    End If
                End If
            End With
        Next
        dsGrupo.Tables("estoque_pai").AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Linear scan of estoque_filho: True when no row carries the model code, stopping at the first
    ''' match. Called once per zero parent, so the cost grows with parents times children.
    ''' </summary>
    Function verifica_nao_tem_filho(wn_codigopai As Integer) As Boolean
        Dim pos As Integer
        Dim wl_retorno As Boolean = True
        For pos = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_filho").Rows(pos)
                If .Item("codigo_filho") = wn_codigopai Then
                    wl_retorno = False
                    Exit For
                End If
            End With
        Next
        Return wl_retorno
    End Function
    ''' <summary>
    ''' For each sales row it finds the target row with the same code (and the same cod_loja when
    ''' wl_inserirloja is True), creates one if none exists, then copies the three sales totals.
    ''' Values are assigned, not added, so a later matching sales row overwrites an earlier one.
    ''' </summary>
    Function incluir_vendas_no_estoque(wc_tabpai As String, wc_tbfilho As String, wc_codcabec As String, wc_coddetalhe As String, wl_inserirloja As Boolean) As Boolean
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim wn_pos As Integer
        ' A nested scan: cost grows with sales rows times target rows.
        For pos1 = 0 To dsGrupo.Tables(wc_tbfilho).Rows.Count - 1
            wn_pos = -1
            With dsGrupo.Tables(wc_tbfilho).Rows(pos1)
                For pos2 = 0 To dsGrupo.Tables(wc_tabpai).Rows.Count - 1
                    If wl_inserirloja Then
                        If .Item(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(pos2)(wc_codcabec) And .Item("cod_loja") = dsGrupo.Tables(wc_tabpai).Rows(pos2)("cod_loja") Then
                            wn_pos = pos2
                            Exit For
                        End If
                    Else
                        If .Item(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(pos2)(wc_codcabec) Then
                            wn_pos = pos2
                            Exit For
                        End If
                    End If
                Next
            End With
            ' No match: a blank row is added and filled as the last row of the target table.
            If wn_pos = -1 Then
                dsGrupo.Tables(wc_tabpai).Rows.Add()
                With dsGrupo.Tables(wc_tabpai).Rows(dsGrupo.Tables(wc_tabpai).Rows.Count - 1)
                    .Item(wc_codcabec) = dsGrupo.Tables(wc_tbfilho).Rows(pos1)(wc_coddetalhe)
                    If wl_inserirloja = True Then
                        .Item("cod_loja") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("cod_loja")
                        .Item("fantasia") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("fantasia")
                    Else
                        .Item("cod_marca") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("cod_marca")
                        .Item("cod_genero") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("cod_genero")
                        .Item("cod_subcategoria") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("cod_subcategoria")
                        .Item("cod_colecao") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("cod_colecao")
                    End If
                    ' A model that has sales but no stock row takes its description from the
                    ' sales row.
                    .Item("descricao") = dsGrupo.Tables(wc_tbfilho).Rows(pos1)("descricao")
                    ' Setting stock to 0 rather than leaving DBNull lets the quantity test in
                    ' excluir_estoque_vendas_zero compare numbers.
                    .Item("qtdestoque") = 0
                    .Item("custoestoque") = 0
                End With
                ' Points wn_pos at the new row so the copy below fills it.
                wn_pos = dsGrupo.Tables(wc_tabpai).Rows.Count - 1
            End If
            With dsGrupo.Tables(wc_tabpai).Rows(wn_pos)
                ' Example: a store row for model 15 at store 2 with qtdestoque 8 meets a sales row
                ' with qtdvendas 3 and valorvendas 300; the row ends with 8 in stock, 3 sold, 300
                ' in value. Sales at store 4 with no stock row create a row with qtdestoque 0.
                .Item("qtdvendas") = dsGrupo.Tables(wc_tbfilho).Rows(pos1).Item("qtdvendas")
                .Item("valorvendas") = dsGrupo.Tables(wc_tbfilho).Rows(pos1).Item("valorvendas")
                .Item("custovendas") = dsGrupo.Tables(wc_tbfilho).Rows(pos1).Item("custovendas")
            End With
        Next
        Return True
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the next level for the selected model; linha_valida guards against no valid row, and
    ''' the model is handed over through stModelo.
    ''' </summary>
    Private Sub RepositoryItemHyperLinkEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemHyperLinkEdit1.Click
        If Not linha_valida(GridView1) Then Exit Sub
        ' The value from wn_linhadev is used directly as a row index into estoque_pai.
        stModelo.descr_modelo = dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(GridView1))("descricao")
        stModelo.cod_modelo = dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(GridView1))("codigo_pai")
        frmCR_EstoqueVendasCascata4.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saves the current grid layout under this form's name, the key Load reads.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' Prepares an automatic transfer for the selected model: code and description from the row,
    ''' and brand and gender descriptions looked up with find_dataset in the first-level lookup
    ''' tables.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not linha_valida(GridView1) Then Exit Sub

        With dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_pai")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(frmCR_EstoqueVendasCascata.dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(frmCR_EstoqueVendasCascata.dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
        End With
        With stTransferenciaAuto
            ' Both dates are set to primeiro_dia(Today).
            .dtgiro1 = primeiro_dia(Today)
            .dtgiro2 = primeiro_dia(Today)
        End With
        ' Disposing the default instance first makes the next reference create a fresh form, so
        ' the dialog starts with new state and runs its Load again.
        frmTransferenciaEstoque.Dispose()
        frmTransferenciaEstoque.ShowDialog()
    End Sub
    ''' <summary>
    ''' Disposing on close discards the default instance, so reopening this form runs Load again
    ''' with the current selections of the earlier levels.
    ''' </summary>
    Private Sub frmCR_EstoqueVendasCascata_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The close button disposes the form the same way as closing it.
    ''' </summary>
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Dispose()
    End Sub
End Class
