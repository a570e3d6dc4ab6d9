' Shows stock and sales totals for the category group selected on frmCR_EstoqueVendasCascata, per
' category and, under each category, per store. On load the form reads the parent form's selected
' row, dates and brand/gender options. It describes four grouped queries in helper tables:
' category stock, category-by-store stock, category sales and category-by-store sales. One
' web-service call runs them and fills dsGrupo. The sales tables are then folded into the matching
' stock tables, rows with neither stock nor sales can be dropped, and a relation nests store rows
' under category rows for the grids.
Imports System.ComponentModel
Public Class frmCR_EstoqueVendasCascata2
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Replaced by each filtrar_consulta call with the tables the service returns, keyed by the
    ''' query aliases estoque_pai, estoque_filho, venda_item and venda_item_filho.
    ''' </summary>
    Public dsGrupo As New DataSet

    Private Sub frmCR_EstoqueVendasCascata2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form keeps the same margin on every side. On a 1920x1080 primary screen it sits at
        ' (50,50) and is sized 1820x980.
        Dim wn_margem As Integer = 50

        Me.Location = New Point(wn_margem, wn_margem)

        Dim tamanhoTela As Rectangle = Screen.PrimaryScreen.Bounds

        Me.Size = New Size(tamanhoTela.Width - 2 * wn_margem, tamanhoTela.Height - 2 * wn_margem)

        ' Reads the parent form's dsGrupo, not this form's, at the row index wn_linhadev returns
        ' for its GridView1. filtrar_consulta takes codigo_pai from that same row.
        lblTopo.Text = "GRUPO: " & frmCR_EstoqueVendasCascata.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata.GridView1))("descricao")

        ' filtrar_consulta has already shown its error message when it returns False, so the form
        ' is disposed during its own load.
        If Not filtrar_consulta() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Builds and runs the four queries, merges sales into stock, and binds the result. It returns
    ''' False after showing an error when the service returns no tables or anything throws.
    ''' </summary>
    Function filtrar_consulta() As Boolean
        Dim wd_datainicio As Date = frmCR_EstoqueVendasCascata.dtInicio.DateTime
        Dim wd_datafinal As Date = frmCR_EstoqueVendasCascata.dtFinal.DateTime

        ' Zero means no filter. The brand and gender conditions are added only when these are
        ' nonzero, which happens only when the matching option on the parent form is set to 1.
        Dim wn_marca As Integer = 0
        Dim wn_genero As Integer = 0
        If frmCR_EstoqueVendasCascata.optMarca.EditValue = 1 Then
            wn_marca = frmCR_EstoqueVendasCascata.cmbMarca.EditValue
        End If
        If frmCR_EstoqueVendasCascata.optGenero.EditValue = 1 Then
            wn_genero = frmCR_EstoqueVendasCascata.cmbGenero.EditValue
        End If

        ' This group code filters all four queries through modelo.cod_grupo, so every row shown
        ' belongs to the selected group.
        Dim wn_codigo As Integer = frmCR_EstoqueVendasCascata.dsGrupo.Tables("estoque_pai").Rows(wn_linhadev(frmCR_EstoqueVendasCascata.GridView1))("codigo_pai")

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim joins As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim orders As New DataTable("order")
        Dim groups As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, joins, wheres, orders, groups)

        ' The alias in each call names the result table and ties its fields, joins, conditions and
        ' grouping together. The zero-valued sales columns below give the stock tables the columns
        ' that incluir_vendas_no_estoque later fills.
        tabelas_SELECT_inserirtabela(tabelas, "estoque", "estoque_pai", 0)
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "categoria.codigo as codigo_pai")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "categoria.descricao")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as decimal) as valorvendas")
        tabelas_SELECT_inserirjoin(joins, "estoque_pai", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_pai", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_pai", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_pai", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Int conditions carry their value in the fifth argument. The Date conditions on the sales
        ' queries pass 0 there and carry their value in the sixth.
        tabelas_SELECT_inserirwhere(wheres, "estoque_pai", "modelo.cod_grupo", "Int", wn_codigo, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "estoque_pai", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "estoque_pai", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirgroup(groups, "estoque_pai", "categoria.codigo")
        tabelas_SELECT_inserirgroup(groups, "estoque_pai", "categoria.descricao")

        ' Same as estoque_pai plus the store join and grouping, giving one row per category and
        ' store. The stock queries have no date condition.
        tabelas_SELECT_inserirtabela(tabelas, "estoque", "estoque_filho", 0)
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "categoria.codigo as codigo_filho")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "categoria.descricao")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "loja.codigo as cod_loja")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as decimal) as valorvendas")
        tabelas_SELECT_inserirjoin(joins, "estoque_filho", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_filho", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirjoin(joins, "estoque_filho", "inner join loja on estoque.cod_loja=loja.codigo")
        tabelas_SELECT_inserirwhere(wheres, "estoque_filho", "modelo.cod_grupo", "Int", wn_codigo, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "estoque_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "estoque_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirgroup(groups, "estoque_filho", "categoria.codigo")
        tabelas_SELECT_inserirgroup(groups, "estoque_filho", "categoria.descricao")
        tabelas_SELECT_inserirgroup(groups, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(groups, "estoque_filho", "loja.codigo")

        ' The category code is aliased codigo_pai, the same key column name as estoque_pai, so the
        ' merge can match rows by name. Only sales with dtvenda inside the inclusive start–end
        ' range are summed.
        tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(campos, "venda_item", "modelo.cod_categoria as codigo_pai")
        tabelas_SELECT_inserircampos(campos, "venda_item", "categoria.descricao")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")
        tabelas_SELECT_inserirjoin(joins, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' A left join, unlike the stock queries, keeps sales whose model category has no categoria
        ' row. Their descricao then comes back null.
        tabelas_SELECT_inserirjoin(joins, "venda_item", "left join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirwhere(wheres, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_datainicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wheres, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_datafinal, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(wheres, "venda_item", "modelo.cod_grupo", "Int", wn_codigo, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "venda_item", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "venda_item", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirgroup(groups, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(groups, "venda_item", "categoria.descricao")

        ' Sales are split by the store on the sale header, venda_cabec.cod_loja, while stock per
        ' store uses estoque.cod_loja. Both end up in a cod_loja column so the two can be matched.
        tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item_filho", 0)
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "modelo.cod_categoria as codigo_filho")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "categoria.descricao")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "loja.codigo as cod_loja")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "left join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirjoin(joins, "venda_item_filho", "inner join loja on venda_cabec.cod_loja=loja.codigo")
        tabelas_SELECT_inserirwhere(wheres, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wd_datainicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wheres, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wd_datafinal, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(wheres, "venda_item_filho", "modelo.cod_grupo", "Int", wn_codigo, Today, "", 0, False, "=")
        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "venda_item_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If
        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(wheres, "venda_item_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirgroup(groups, "venda_item_filho", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(groups, "venda_item_filho", "categoria.descricao")
        tabelas_SELECT_inserirgroup(groups, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(groups, "venda_item_filho", "loja.codigo")

        Try
            exibir_aguardando()
            ' Access type "D" runs the same request through WebServiceLocal. Any other value uses
            ' the SOAP client from criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsGrupo = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            Else
                Dim objWS = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWS = criar_obj_web(0)
                dsGrupo = objWS.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
            End If

            fechar_aguardando()

            ' An empty DataSet means the service could not answer. Returning False makes the Load
            ' handler dispose the form.
            If dsGrupo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Category rows are matched on category code alone. Store rows are matched on category
            ' code and cod_loja.
            incluir_vendas_no_estoque("estoque_pai", "venda_item", "codigo_pai", "codigo_pai", False)

            incluir_vendas_no_estoque("estoque_filho", "venda_item_filho", "codigo_filho", "codigo_filho", True)

            ' Runs after the merge, so a category that has sales but no stock already has a row
            ' with nonzero qtdvendas and is kept.
            If frmCR_EstoqueVendasCascata.optEstoqueVendaZero.EditValue = 1 Then
                excluir_estoque_vendas_zero()
            End If

            ' By default ADO.NET adds constraints with the relation. That requires codigo_pai to
            ' be unique and every codigo_filho to exist in estoque_pai, which the matching
            ' grouping and filters of the two levels and the deletion rule in
            ' excluir_estoque_vendas_zero keep.
            If dsGrupo.Relations.Count = 0 Then
                dsGrupo.Relations.Add("DetalheLoja", dsGrupo.Tables("estoque_pai").Columns("codigo_pai"), dsGrupo.Tables("estoque_filho").Columns("codigo_filho"))
            End If

            ' The master grid binds to category rows and the detail grid to store rows, linked
            ' through the DetalheLoja relation.
            PaigrupoBindingSource.DataSource = dsGrupo.Tables("estoque_pai")

            BindingSource1.DataSource = dsGrupo.Tables("estoque_filho")

            Return True

        Catch ex As Exception

            ' The wait indicator is closed on the error path as well as the success path, before
            ' the message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Removes store rows, then category rows, whose qtdestoque and qtdvendas are both zero. A
    ''' category row is kept while any store row with its code remains.
    ''' </summary>
    Function excluir_estoque_vendas_zero() As Boolean
        Dim wn As Integer
        Dim wn_codigo As Integer = -1

        Dim dr1 As DataRow

        ' Walking from the last index down keeps the indexes of rows not yet visited valid even
        ' when Delete removes a row at once.
        For wn = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            dr1 = dsGrupo.Tables("estoque_filho").Rows(wn)
            If dr1("qtdestoque") = 0 And dr1("qtdvendas") = 0 Then
                dr1.Delete()
            End If
            dr1 = Nothing
        Next

        Dim dr As DataRow

        ' Committing the deletions takes the rows out of the table. verifica_nao_tem_filho reads
        ' codigo_filho on every row, and reading a row still marked Deleted would throw.
        dsGrupo.Tables("estoque_filho").AcceptChanges()

        For wn = dsGrupo.Tables("estoque_pai").Rows.Count - 1 To 0 Step -1
            dr = dsGrupo.Tables("estoque_pai").Rows(wn)
            If dr("qtdestoque") = 0 And dr("qtdvendas") = 0 Then
                ' A category with zero totals but a surviving store row stays. Removing it would
                ' leave that store row without a parent.
                If verifica_nao_tem_filho(dr("codigo_pai")) Then
                    dr.Delete()
                End If
            End If
            dr = Nothing
        Next

        dsGrupo.Tables("estoque_pai").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Returns True when no estoque_filho row has codigo_filho equal to the given code, and stops
    ''' scanning at the first match.
    ''' </summary>
    Function verifica_nao_tem_filho(wn_codigopai As Integer) As Boolean
        Dim wn As Integer
        Dim wl_retorno As Boolean = True


        Dim dr As DataRow

        For wn = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            dr = dsGrupo.Tables("estoque_filho").Rows(wn)
            If dr("codigo_filho") = wn_codigopai Then
                wl_retorno = False
                Exit For
            End If
            dr = Nothing
        Next

        Return wl_retorno

    End Function
    ''' <summary>
    ''' For each sales row, a linear search finds the stock row with the same code, and with the
    ''' same cod_loja when wl_inserirloja is True. Example: a sales row with codigo_filho 7,
    ''' cod_loja 3 and qtdvendas 5 fills the sales columns of the 7/3 stock row. If there is no such
    ''' row, it adds one with zero stock and then fills it. wn_linha stays -1 when nothing matches.
    ''' </summary>
    Function incluir_vendas_no_estoque(wc_tabpai As String, wc_tbfilho As String, wc_codcabec As String, wc_coddetalhe As String, wl_inserirloja As Boolean) As Boolean
        Dim wn, wn_j, wn_linha As Integer
        Dim dr As DataRow
        Dim dr1 As DataRow


        For wn = 0 To dsGrupo.Tables(wc_tbfilho).Rows.Count - 1
            wn_linha = -1
            dr = dsGrupo.Tables(wc_tbfilho).Rows(wn)

            For wn_j = 0 To dsGrupo.Tables(wc_tabpai).Rows.Count - 1
                If wl_inserirloja Then
                    ' Store rows need both keys. A category can have rows for several stores, so
                    ' matching on the code alone would pick the first store found.
                    If dr(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(wn_j)(wc_codcabec) And dr("cod_loja") = dsGrupo.Tables(wc_tabpai).Rows(wn_j)("cod_loja") Then
                        wn_linha = wn_j
                        Exit For
                    End If

                Else
                    If dr(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(wn_j)(wc_codcabec) Then
                        wn_linha = wn_j
                        Exit For
                    End If

                End If
            Next

            dr = Nothing

            If wn_linha = -1 Then '  se nao achou: inserir!!
                dsGrupo.Tables(wc_tabpai).Rows.Add()
                ' Rows.Add() with no values appends an empty row, which is then read back as the
                ' last row of the table.
                dr1 = dsGrupo.Tables(wc_tabpai).Rows(dsGrupo.Tables(wc_tabpai).Rows.Count - 1)
                dr1(wc_codcabec) = dsGrupo.Tables(wc_tbfilho).Rows(wn)(wc_coddetalhe)
                If wl_inserirloja Then
                    dr1("cod_loja") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("cod_loja")
                    dr1("fantasia") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("fantasia")
                End If
                ' A category that has sales but no stock row takes its description from the sales row.
                dr1("descricao") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("descricao")

                ' Stock totals are set to 0, not left DBNull, so the zero comparisons in
                ' excluir_estoque_vendas_zero can evaluate these rows.
                dr1("qtdestoque") = 0
                dr1("custoestoque") = 0
                dr1 = Nothing


                ' Points the update below at the row just added.
                wn_linha = dsGrupo.Tables(wc_tabpai).Rows.Count - 1

            End If


            dr1 = dsGrupo.Tables(wc_tabpai).Rows(wn_linha)

            ' The sales values replace the zero placeholders rather than adding to them. The sales
            ' grouping yields one row per category, or per category and store, so each stock row
            ' receives at most one.
            dr1("qtdvendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("qtdvendas")
            dr1("valorvendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("valorvendas")
            dr1("custovendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn)("custovendas")
            dr1 = Nothing

        Next

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the next drill-down level as a modal dialog, only when linha_valida accepts
    ''' GridView1's current row.
    ''' </summary>
    Private Sub RepositoryItemHyperLinkEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemHyperLinkEdit1.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        frmCR_EstoqueVendasCascata3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Disposing on close releases the form along with the dsGrupo it holds.
    ''' </summary>
    Private Sub frmCR_EstoqueVendasCascata_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing

        Me.Dispose()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click

        Me.Dispose()
    End Sub

End Class
