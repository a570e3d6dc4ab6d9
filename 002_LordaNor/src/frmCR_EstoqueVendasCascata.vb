' Builds a stock-versus-sales report by product group, with a per-store breakdown, shown in a
' master-detail grid. On load it fetches the brand and gender lookup tables that feed the optional
' filters. The filter button builds four query specifications (group stock, group-by-store stock,
' group sales in the period, group-by-store sales) and sends them in one call, routed by
' wc_tipoacesso to a local service or a SOAP client. The sales rows are then merged into the
' matching stock rows, rows with zero stock and zero sales are optionally removed, and a relation
' ties each group to its store rows before binding. dsGrupo is shared state that the merge, delete
' and relation steps all change in place, so they must run after the query returns and in that
' order.
Imports System.ComponentModel
Imports LordaNor.dsApoio
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCR_EstoqueVendasCascata

    ''' <summary>
    ''' Holds the lookup tables returned by the service at startup; only the marca and genero tables
    ''' are bound to controls.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the report result; replaced on each filter run and then changed in place by the merge
    ''' and delete helpers.
    ''' </summary>
    Public dsGrupo As New DataSet

    Private Sub frmCR_EstoqueVendasCascata_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If the lookups fail, the form disposes itself and returns before any defaults are set.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today

        ' Only option value 1 applies the brand filter (see cmdFiltrar_Click), so 2 starts the
        ' form with every brand included and the combo disabled.
        Me.optMarca.EditValue = 2
        Me.cmbMarca.Enabled = False

        Me.optGenero.EditValue = 2
        Me.cmbGenero.Enabled = False

        ' Value 1 makes each filter run drop rows whose stock and sales quantities are both zero.
        Me.optEstoqueVendaZero.EditValue = 1

    End Sub

    ''' <summary>
    ''' Queues four select requests, sends them in one call and binds the brand and gender lists.
    ''' Returns False after showing a message when the server returns no tables or any step throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        Dim dt As New TabelasSelectDataTable
        inserir_pedido_select(dt, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(dt, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "subcategoria", "subcategoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "colecao", "colecao", "*", "", 0, "", 0, "codigo", "", "")

        Try
            exibir_aguardando()
            ' "D" goes through WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0), which replaces the instance just created.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, dt)
            Else
                Dim objNF As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objNF = criar_obj_web(0)
                dsTabelas = objNF.carrega_lista_tabelas(wn_wregcliente, dt)
            End If
            fechar_aguardando()
            ' An empty DataSet is how a server-side failure shows up here.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Me.MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
                Me.GeneroBindingSource.DataSource = dsTabelas.Tables("genero")

                ' Preselects the first row of each list; an empty marca or genero table throws
                ' here, and the Catch reports it and returns False.
                Me.cmbMarca.EditValue = dsTabelas.Tables("marca").Rows(0)("codigo")
                Me.cmbGenero.EditValue = dsTabelas.Tables("genero").Rows(0)("codigo")

                Return True
            End If
        Catch ex As Exception
            ' The wait indicator is closed again because the exception may have skipped the
            ' earlier close.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Keeps the combo usable only while the option that applies the filter is chosen.
    ''' </summary>
    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If Me.optMarca.EditValue = 1 Then
            Me.cmbMarca.Enabled = True
        Else
            Me.cmbMarca.Enabled = False
        End If
    End Sub
    Private Sub optGenero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGenero.SelectedIndexChanged
        If Me.optGenero.EditValue = 1 Then
            Me.cmbGenero.Enabled = True
        Else
            Me.cmbGenero.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Passes the current period through the shared stPegaData and resets confirma, so cancelling
    ''' the dialog leaves both dates unchanged. Disposing the default instance first makes
    ''' ShowDialog open a freshly built form.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = Me.dtInicio.DateTime
        stPegaData.final = Me.dtFinal.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            Me.dtInicio.DateTime = stPegaData.inicio
            Me.dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click

        Dim wd_inicio = Me.dtInicio.DateTime
        Dim wd_final = Me.dtFinal.DateTime

        ' Zero means no filter: each brand or gender condition below is added only when the value
        ' is nonzero.
        Dim wn_marca As Integer = 0
        Dim wn_genero As Integer = 0

        If Me.optMarca.EditValue = 1 Then
            wn_marca = Me.cmbMarca.EditValue
        End If

        If Me.optGenero.EditValue = 1 Then
            wn_genero = Me.cmbGenero.EditValue
        End If

        '__________________________________________

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' Every later insert is keyed by an alias, so the same base table (estoque twice,
        ' venda_item twice) produces separate result tables named by alias.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        ' Parent stock query: quantity and cost (qtde × precocusto) summed per group for all
        ' stock, with no date limit.
        tabelas_SELECT_inserirtabela(tabelas, "estoque", "estoque_pai", 0)

        tabelas_SELECT_inserircampos(campos, "estoque_pai", "grupo.codigo as codigo_pai")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "grupo.descricao")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        ' Sales columns are typed zero placeholders so the merge can later write sales figures
        ' into these rows.
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(campos, "estoque_pai", "cast(0 as decimal) as valorvendas")

        tabelas_SELECT_inserirjoin(join, "estoque_pai", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_pai", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_pai", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' These inner joins leave out stock whose product has no model, colour or group record.
        tabelas_SELECT_inserirjoin(join, "estoque_pai", "inner join grupo on modelo.cod_grupo=grupo.codigo")

        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "estoque_pai", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If

        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(where, "estoque_pai", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(group, "estoque_pai", "grupo.codigo")
        tabelas_SELECT_inserirgroup(group, "estoque_pai", "grupo.descricao")

        ' Child stock query: the same sums, split per store, with cod_loja returned so the merge
        ' can match on group and store.
        tabelas_SELECT_inserirtabela(tabelas, "estoque", "estoque_filho", 0)

        tabelas_SELECT_inserircampos(campos, "estoque_filho", "grupo.codigo as codigo_filho")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "grupo.descricao")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "loja.codigo as cod_loja")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "sum(qtde) as qtdestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "sum(estoque.qtde * modelo_cor.precocusto) as custoestoque")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as int) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as decimal) as custovendas")
        tabelas_SELECT_inserircampos(campos, "estoque_filho", "cast(0 as decimal) as valorvendas")

        tabelas_SELECT_inserirjoin(join, "estoque_filho", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_filho", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "estoque_filho", "inner join loja on estoque.cod_loja=loja.codigo")


        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "estoque_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If

        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(where, "estoque_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(group, "estoque_filho", "grupo.codigo")
        tabelas_SELECT_inserirgroup(group, "estoque_filho", "grupo.descricao")
        tabelas_SELECT_inserirgroup(group, "estoque_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(group, "estoque_filho", "loja.codigo")

        '_______________ VENDAS ______________________________

        tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item", 0)

        ' Parent sales query per group; its code column is named codigo_pai like the stock parent
        ' so incluir_vendas_no_estoque can match the two tables.
        tabelas_SELECT_inserircampos(campos, "venda_item", "modelo.cod_grupo as codigo_pai")
        tabelas_SELECT_inserircampos(campos, "venda_item", "grupo.descricao")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")

        tabelas_SELECT_inserirjoin(join, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' A left join here, unlike the inner join in the stock queries, so sales stay in the
        ' totals even without a group record.
        tabelas_SELECT_inserirjoin(join, "venda_item", "left join grupo on modelo.cod_grupo=grupo.codigo")

        ' Both period limits are inclusive, taken from dtInicio and dtFinal.
        tabelas_SELECT_inserirwhere(where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")

        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "venda_item", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If

        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(where, "venda_item", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(group, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(group, "venda_item", "grupo.descricao")

        '_________ FILHA _______________________

        tabelas_SELECT_inserirtabela(tabelas, "venda_item", "venda_item_filho", 0)

        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "modelo.cod_grupo as codigo_filho")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "grupo.descricao")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "loja.codigo as cod_loja")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde) as qtdvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precoliquido) as valorvendas")
        tabelas_SELECT_inserircampos(campos, "venda_item_filho", "sum(venda_item.qtde * venda_item.precocusto) as custovendas")

        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "left join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "venda_item_filho", "inner join loja on venda_cabec.cod_loja=loja.codigo")

        tabelas_SELECT_inserirwhere(where, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "venda_item_filho", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")

        If wn_marca <> 0 Then
            tabelas_SELECT_inserirwhere(where, "venda_item_filho", "modelo.cod_marca", "Int", wn_marca, Today, "", 0, False, "=")
        End If

        If wn_genero <> 0 Then
            tabelas_SELECT_inserirwhere(where, "venda_item_filho", "modelo.cod_genero", "Int", wn_genero, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(group, "venda_item_filho", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(group, "venda_item_filho", "grupo.descricao")
        tabelas_SELECT_inserirgroup(group, "venda_item_filho", "loja.fantasia")
        tabelas_SELECT_inserirgroup(group, "venda_item_filho", "loja.codigo")


        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsGrupo = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim objNF As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objNF = criar_obj_web(0)
                dsGrupo = objNF.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            If dsGrupo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            Else
                ' The parent tables are merged first, then the children, which also match on
                ' cod_loja.
                incluir_vendas_no_estoque("estoque_pai", "venda_item", "codigo_pai", "codigo_pai", False)
                incluir_vendas_no_estoque("estoque_filho", "venda_item_filho", "codigo_filho", "codigo_filho", True)

                ' Deletion runs after the merge so that groups with sales but no stock are judged
                ' on their merged sales figures.
                If Me.optEstoqueVendaZero.EditValue = 1 Then
                    excluir_estoque_vendas_zero()
                End If

                ' Guards against adding "DetalheLoja" twice to the same DataSet. Creating it
                ' requires codigo_pai to be unique and each store row's codigo_filho to exist in
                ' estoque_pai; a violation throws and is reported by the Catch.
                If dsGrupo.Relations.Count = 0 Then
                    dsGrupo.Relations.Add("DetalheLoja", dsGrupo.Tables("estoque_pai").Columns("codigo_pai"), dsGrupo.Tables("estoque_filho").Columns("codigo_filho"))
                End If
                ' Master grid binds to the group rows and the detail binding to the store rows.
                Me.PaigrupoBindingSource.DataSource = dsGrupo.Tables("estoque_pai")
                Me.BindingSource1.DataSource = dsGrupo.Tables("estoque_filho")

            End If
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Store rows are deleted before group rows so that verifica_nao_tem_filho only sees the store
    ''' rows that remain. Each loop runs backwards because Delete on a newly added row removes it at
    ''' once, which would shift later indexes; AcceptChanges then drops the rows marked as deleted.
    ''' Always returns True.
    ''' </summary>
    Function excluir_estoque_vendas_zero() As Boolean

        Dim wn_pos As Integer
        Dim wn_achou As Integer = -1

        For wn_pos = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_filho").Rows(wn_pos)
                ' Example: a store row with stock 0 and sales 0 is removed; stock 0 with sales 3
                ' is kept.
                If .Item("qtdestoque") = 0 And .Item("qtdvendas") = 0 Then
                    .Delete()
                End If
            End With
        Next
        dsGrupo.Tables("estoque_filho").AcceptChanges()

        For wn_pos = dsGrupo.Tables("estoque_pai").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_pai").Rows(wn_pos)
                If .Item("qtdestoque") = 0 And .Item("qtdvendas") = 0 Then
                    ' A group with zero totals is kept while any store row for it remains.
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
    ''' Returns True when no estoque_filho row has codigo_filho equal to the given code, and False
    ''' at the first match. Example: group 5 with one remaining store row gives False, so its parent
    ''' row is kept.
    ''' </summary>
    Function verifica_nao_tem_filho(ByVal wn_codigopai As Integer) As Boolean

        Dim wn_pos As Integer
        Dim tem_filho As Boolean = True

        For wn_pos = dsGrupo.Tables("estoque_filho").Rows.Count - 1 To 0 Step -1
            With dsGrupo.Tables("estoque_filho").Rows(wn_pos)
                If .Item("codigo_filho") = wn_codigopai Then
                    tem_filho = False
                    Exit For
                End If
            End With
        Next

        Return tem_filho

    End Function
    ''' <summary>
    ''' For each sales row, searches the stock table linearly for the row with the same code and,
    ''' when wl_inserirloja is True, the same cod_loja. Without a match it appends a stock row with
    ''' zero stock. The three sales figures are then assigned, not added, since each sales query
    ''' returns one row per key. Example: a sales row for group 7, store 2, quantity 4 sets
    ''' qtdvendas to 4 on the stock row for 7/2, or on a new 7/2 row with stock 0. Always returns
    ''' True.
    ''' </summary>
    Function incluir_vendas_no_estoque(wc_tabpai As String, wc_tbfilho As String, wc_codcabec As String, wc_coddetalhe As String, wl_inserirloja As Boolean) As Boolean
        Dim wn_pos1 As Integer
        Dim wn_pos_pai As Integer
        Dim wn_achou As Integer

        For wn_pos1 = 0 To dsGrupo.Tables(wc_tbfilho).Rows.Count - 1
            ' Reset for each sales row; -1 means no matching stock row yet.
            wn_achou = -1
            With dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1)
                For wn_pos_pai = 0 To dsGrupo.Tables(wc_tabpai).Rows.Count - 1
                    If wl_inserirloja = True Then
                        If .Item(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(wn_pos_pai).Item(wc_codcabec) And .Item("cod_loja") = dsGrupo.Tables(wc_tabpai).Rows(wn_pos_pai).Item("cod_loja") Then
                            wn_achou = wn_pos_pai
                            Exit For
                        End If
                    Else
                        If .Item(wc_coddetalhe) = dsGrupo.Tables(wc_tabpai).Rows(wn_pos_pai).Item(wc_codcabec) Then
                            wn_achou = wn_pos_pai
                            Exit For
                        End If
                    End If
                Next
            End With

            If wn_achou = -1 Then
                ' Rows.Add() with no arguments appends a row with default values, which is filled
                ' in below as the last row.
                dsGrupo.Tables(wc_tabpai).Rows.Add()
                With dsGrupo.Tables(wc_tabpai).Rows(dsGrupo.Tables(wc_tabpai).Rows.Count - 1)
                    .Item(wc_codcabec) = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item(wc_coddetalhe)
                    ' Store columns are copied only for the per-store table; the group table has
                    ' no cod_loja or fantasia.
                    If wl_inserirloja = True Then
                        .Item("cod_loja") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("cod_loja")
                        .Item("fantasia") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("fantasia")
                    End If
                    .Item("descricao") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("descricao")
                    ' A group or store with sales but no stock gets zero stock and cost, so the
                    ' zero check and the grid treat it as empty stock.
                    .Item("qtdestoque") = 0
                    .Item("custoestoque") = 0
                End With
                ' Points the sales assignment below at the newly appended row.
                wn_achou = dsGrupo.Tables(wc_tabpai).Rows.Count - 1
            End If

            ' Overwrites the zero placeholders from the stock query with the sales figures.
            With dsGrupo.Tables(wc_tabpai).Rows(wn_achou)
                .Item("qtdvendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("qtdvendas")
                .Item("valorvendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("valorvendas")
                .Item("custovendas") = dsGrupo.Tables(wc_tbfilho).Rows(wn_pos1).Item("custovendas")
            End With
        Next

        Return True

    End Function

    ''' <summary>
    ''' Closes the form by disposing it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

    Private Sub RepositoryItemHyperLinkEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemHyperLinkEdit1.Click

        ' Opens the detail form only when linha_valida accepts the current row of GridView1.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Shows the default instance of the second report form modally.
        frmCR_EstoqueVendasCascata2.ShowDialog()

    End Sub

    ''' <summary>
    ''' Disposes the form as it closes, so the next use of the default instance builds a new form.
    ''' </summary>
    Private Sub frmCR_EstoqueVendasCascata_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
