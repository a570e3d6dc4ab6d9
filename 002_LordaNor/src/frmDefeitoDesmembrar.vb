''' <summary>
''' Splits a grouped supplier defect record by unit. On load, the form reads the row selected in
''' frmDefeitosFornecedor's grid and fetches that record's items from the server. It expands each
''' item into one row per unit, so the user can tick individual units. On save, the ticked units are
''' collapsed per product into a new header and items. The unticked units are collapsed into the
''' items that stay, and both are sent to the server in one call. On success, the parent grid row is
''' updated locally: it is removed when nothing stays, or its pair count is changed.
''' </summary>
Public Class frmDefeitoDesmembrar
    Private Sub frmDefeitoFornecedorIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' -1 is the value consiste_campos rejects. A new record (operacao "I") or a null
        ' cod_lojaemissao therefore leaves the store unselected and forces the user to pick one
        ' before saving.
        Dim vn_redCent As Integer = -1

        If stDefeito.operacao <> "I" Then
            ' Uses the row currently selected in the parent form's grid. The same row is updated
            ' again at the end of navSalvar_LinkClicked.
            With frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))
                If Not IsDBNull(.Item("cod_lojaemissao")) Then
                    vn_redCent = .Item("cod_lojaemissao")
                End If
            End With
        End If

        ' The store lookup shares the parent form's loaded store table, so it offers the same
        ' stores without another server call.
        LojaBindingSource.DataSource = frmDefeitosFornecedor.tbLoja
        cmbLoja.EditValue = vn_redCent

        ' On a failed load the form disposes itself before the labels are filled. carregar_itens
        ' has already shown the error message.
        If Not carregar_itens() Then
            Me.Dispose()
            Exit Sub
        End If
        LabelControl1.Text = stFornecedor.fantasia
        LabelControl3.Text = stDefeito.codigo

    End Sub
    ''' <summary>
    ''' Raw server result with one row per product and its total qtde. transformar_em_unidade copies
    ''' its schema and expands it.
    ''' </summary>
    Dim tbdefeito_agrupado_incluir As New DataTable
    ''' <summary>
    ''' Describes the SELECT as six DataTables (tables, fields, joins, where, order, group). It then
    ''' runs the query through one of two service paths. It returns True only when rows came back
    ''' and were expanded into tbdefeito.
    ''' </summary>
    Public Function carregar_itens()

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoins As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoins, tbWhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "defeito_agrupado_item", "defeito_agrupado_item", 0)

        ' The query creates marcar as a bit set to 0. The returned table therefore already has a
        ' boolean column that the grid checkbox can write to and the expansion can copy.
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "cast(0 as bit) as marcar")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo.ncm")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo.cod_unidade")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "qtde")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbCampos, "defeito_agrupado_item", "modelo_cor.precocusto")

        tabelas_SELECT_inserirjoin(tbJoins, "defeito_agrupado_item", "inner join produto on defeito_agrupado_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbJoins, "defeito_agrupado_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoins, "defeito_agrupado_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoins, "defeito_agrupado_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbJoins, "defeito_agrupado_item", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Restricts the items to those of the current defect code, compared with "=". The other
        ' arguments are passed as they stand.
        tabelas_SELECT_inserirwhere(tbWhere, "defeito_agrupado_item", "defeito_agrupado_item.cod_defeito", "Int", stDefeito.codigo, Today, "", 0, False, "=")

        ' Items are ordered by model description, then color, so units of the same model sit
        ' together in the grid.
        tabelas_SELECT_inserirorder(tbOrder, "defeito_agrupado_item", "descricao_modelo")
        tabelas_SELECT_inserirorder(tbOrder, "defeito_agrupado_item", "cor_aux")

        tbdefeito_agrupado_incluir.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other type builds the SOAP
            ' client through criar_obj_web(0). Both receive identical arguments.
            If wc_tipoacesso = "D" Then
                tbdefeito_agrupado_incluir = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoins, tbOrder, tbGroup)
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbdefeito_agrupado_incluir = servico.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoins, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            ' An empty result is treated as a load failure, so a defect with no items cannot be
            ' opened for splitting.
            If tb_Vazia(tbdefeito_agrupado_incluir) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            transformar_em_unidade()
            ' The grid is bound to the expanded per-unit table, not to the raw result.
            Me.DefeitoagrupadoincluirBindingSource.DataSource = tbdefeito

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' One row per physical unit. Its marcar column is the single source read by consiste_campos,
    ''' conta_qtd, marca_desmarca and the save handler.
    ''' </summary>
    Dim tbdefeito As New DataTable
    ''' <summary>
    ''' Copy followed by Rows.Clear keeps the server table's columns without its rows. Example: a
    ''' row with qtde 3 becomes three rows, each with qtde 1 and marcar False. A qtde of 0 or less
    ''' adds no rows.
    ''' </summary>
    Public Function transformar_em_unidade() As Boolean
        tbdefeito = tbdefeito_agrupado_incluir.Copy
        tbdefeito.Rows.Clear()

        For i As Integer = 0 To tbdefeito_agrupado_incluir.Rows.Count - 1
            With tbdefeito_agrupado_incluir.Rows(i)
                Dim vn_qtde As Integer = .Item("qtde")
                For c As Integer = 1 To vn_qtde
                    tbdefeito.Rows.Add()
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("marcar") = False

                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("codbarras") = .Item("codbarras")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("descricao_modelo") = .Item("descricao_modelo")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("ncm") = .Item("ncm")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("cod_unidade") = .Item("cod_unidade")

                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("cod_categoria") = .Item("cod_categoria")

                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("cor_aux") = .Item("cor_aux")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("descricao_tamanho") = .Item("descricao_tamanho")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                    ' Each unit row carries qtde 1, so a qtde summary over the grid counts units.
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("qtde") = 1
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("descricao_marca") = .Item("descricao_marca")
                    tbdefeito.Rows(tbdefeito.Rows.Count - 1).Item("precocusto") = .Item("precocusto")
                Next

            End With
        Next
        Return True
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If Not consiste_campos() Then
            Exit Sub
        End If

        ' The marked count becomes the new header's qtde_pares. The unmarked count goes to the
        ' server and decides whether the parent row is deleted. Every row gets marcar False on
        ' expansion, so the two counts always add up to tbdefeito's row count.
        Dim vn_qtdemarcada As Integer = conta_qtd(True)
        Dim vn_qtdedesmarcada As Integer = conta_qtd(False)

        ' These per-product tables rebuild quantities from the unit rows: itemfica for what stays,
        ' itemnovo for what moves to the new record.
        Dim tbitemfica As New DataTable("itemfica")
        tbitemfica.Columns.Add("cod_produto", GetType(Integer))
        tbitemfica.Columns.Add("qtde", GetType(Integer))

        Dim tbcabecnovo As New DataTable("cabecnovo")
        tbcabecnovo.Columns.Add("cod_fornecedor", GetType(Integer))
        tbcabecnovo.Columns.Add("cod_usuario", GetType(Integer))
        tbcabecnovo.Columns.Add("qtde_pares", GetType(Integer))
        tbcabecnovo.Columns.Add("chavecnpjfornecedor", GetType(Integer))
        tbcabecnovo.Columns.Add("cod_lojaemissao", GetType(Integer))

        Dim tbitemnovo As New DataTable("itemnovo")
        tbitemnovo.Columns.Add("cod_produto", GetType(Integer))
        tbitemnovo.Columns.Add("qtde", GetType(Integer))

        'Inicio Carga Cabecalho novo
        tbcabecnovo.Rows.Add()
        tbcabecnovo.Rows(0).Item("cod_fornecedor") = stFornecedor.codigo
        tbcabecnovo.Rows(0).Item("cod_usuario") = stUsuario.codigo
        tbcabecnovo.Rows(0).Item("qtde_pares") = vn_qtdemarcada
        tbcabecnovo.Rows(0).Item("chavecnpjfornecedor") = stFornecedor.chavecnpjfornecedor
        ' The store picked in the lookup. consiste_campos has already ensured it is not -1.
        tbcabecnovo.Rows(0).Item("cod_lojaemissao") = cmbLoja.EditValue
        'Fim Carga Cabecalho novo

        'Inicio Carga Itens novo
        For i As Integer = 0 To tbdefeito.Rows.Count - 1
            With tbdefeito.Rows(i)
                ' Ticked units are collapsed back per product with a linear search. The first unit
                ' of a product adds a row with qtde 1, and later ones increment it. Example:
                ' ticked units for products 10, 10 and 12 give rows (10, 2) and (12, 1).
                If .Item("marcar") = True Then
                    Dim vl_achou As Integer = -1
                    For vn_reg As Integer = 0 To tbitemnovo.Rows.Count - 1
                        If .Item("cod_produto") = tbitemnovo.Rows(vn_reg).Item("cod_produto") Then
                            vl_achou = vn_reg
                            Exit For
                        End If
                    Next
                    If vl_achou = -1 Then
                        tbitemnovo.Rows.Add()
                        tbitemnovo.Rows(tbitemnovo.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                        tbitemnovo.Rows(tbitemnovo.Rows.Count - 1).Item("qtde") = 1
                    Else
                        tbitemnovo.Rows(vl_achou).Item("qtde") += 1
                    End If
                End If
            End With
        Next
        'Fim Carga Itens novo

        'Inicio Carga Itens ficando
        For i As Integer = 0 To tbdefeito.Rows.Count - 1
            With tbdefeito.Rows(i)
                ' The same collapse is applied to unticked units into tbitemfica. Together the two
                ' tables account for every unit exactly once.
                If .Item("marcar") = False Then
                    Dim vl_achou As Integer = -1
                    For vn_reg As Integer = 0 To tbitemfica.Rows.Count - 1
                        If .Item("cod_produto") = tbitemfica.Rows(vn_reg).Item("cod_produto") Then
                            vl_achou = vn_reg
                            Exit For
                        End If
                    Next
                    If vl_achou = -1 Then
                        tbitemfica.Rows.Add()
                        tbitemfica.Rows(tbitemfica.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                        tbitemfica.Rows(tbitemfica.Rows.Count - 1).Item("qtde") = 1
                    Else
                        tbitemfica.Rows(vl_achou).Item("qtde") += 1
                    End If
                End If
            End With
        Next
        'Fim Carga Itens ficando

        If Not confirma("Confirmar", "Pode efetivar o desmembramento ?") Then
            ' Declining the confirmation discards the tables built above; nothing is sent.
            Exit Sub
        End If

        ' vf_ok records only exceptions from the call. A refusal by the server comes back inside
        ' ds instead.
        Dim vf_ok As Boolean = True
        Dim ds As New DataTable
        Dim vn_qtdepar As Integer = GridView1.Columns("qtde").SummaryItem.SummaryValue
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Sends the defect code, the number of units that stay, the staying items, the new
                ' items and the new header in one call.
                ds = WebServiceLocal.frmDefeito_Desmembrar(wn_wregcliente, stDefeito.codigo, vn_qtdedesmarcada, tbitemfica, tbitemnovo, tbcabecnovo)
            Catch ex As Exception
                vf_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                ds = servico.frmDefeito_Desmembrar(wn_wregcliente, stDefeito.codigo, vn_qtdedesmarcada, tbitemfica, tbitemnovo, tbcabecnovo)
            Catch ex As Exception
                vf_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Exceptions from either service path end up here as a connection message, and the form
        ' stays open.
        If Not vf_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a first row holding vf (success flag) and mensagem. The message
        ' is shown when vf is False.
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The parent grid is patched instead of reloaded. When every unit moved, the row is
        ' deleted and the table's changes accepted, so no pending delete remains. Otherwise
        ' qtde_pares is set to the remaining unit count and the row accepted.
        With frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))
            If vn_qtdedesmarcada = 0 Then
                .Delete()
                frmDefeitosFornecedor.tbDefeito_agrupado.AcceptChanges()
            Else
                .Item("qtde_pares") = vn_qtdedesmarcada
                .AcceptChanges()
            End If
        End With

        ' The form closes only after a successful split. Every failure path exits earlier and
        ' leaves it open.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Saving requires a selected store (not -1) and at least one ticked unit. The loop stops at
    ''' the first ticked row.
    ''' </summary>
    Function consiste_campos() As Boolean
        If cmbLoja.EditValue = -1 Then
            mensagem("Atenção!", "Informe a loja para emissão de NFe do Desmembramento.")
            Return False
        End If

        Dim vn_achou As Integer = 0
        For i As Integer = 0 To tbdefeito.Rows.Count - 1
            With tbdefeito.Rows(i)
                If .Item("marcar") = True Then
                    vn_achou = 1
                    Exit For
                End If
            End With
        Next
        If vn_achou = 0 Then
            mensagem("Atenção!", "Os itens para desmembramento devem ser marcados.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Counts the unit rows whose marcar equals the flag. Example: 5 units with 2 ticked give 2 for
    ''' True and 3 for False.
    ''' </summary>
    Function conta_qtd(ByVal wl_marcacao As Boolean) As Integer

        Dim vn_marcada As Integer = 0
        For i As Integer = 0 To tbdefeito.Rows.Count - 1
            With tbdefeito.Rows(i)
                If .Item("marcar") = wl_marcacao Then
                    vn_marcada += 1
                End If
            End With
        Next

        Return vn_marcada

    End Function

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        marca_desmarca(True)
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        marca_desmarca(False)
    End Sub
    ''' <summary>
    ''' Sets marcar on every unit row. It always returns True.
    ''' </summary>
    Function marca_desmarca(ByVal wl_marcacao As Boolean) As Boolean
        For i As Integer = 0 To tbdefeito.Rows.Count - 1
            With tbdefeito.Rows(i)
                .Item("marcar") = wl_marcacao
            End With
        Next
        Return True
    End Function

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving; nothing is sent to the server and the parent row is left
        ' unchanged.
        Me.Dispose()
    End Sub
End Class
