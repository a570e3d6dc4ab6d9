' Maintains the list of products and quantities for a supplier defect shipment, then submits it to
' the server. The load handler reads the operation code from stDefeito and sets up one of three
' modes: "I" and "A" allow editing, while "P" is read-only with printing. carregar_itens fills
' tbdefeito_agrupado_incluir, which is the grid's data source. Scanned barcodes then add rows or
' raise quantities in that table. efetivar_defeito sends the rows and the chosen store to the
' server, stores the returned code in stDefeito.codigo and, for "A" and "P", writes the totals
' back to frmDefeitosFornecedor's selected row.
Imports DevExpress.XtraEditors

Public Class frmDefeitoFornecedorIncluir
    ''' <summary>
    ''' Shared table behind the grid. carregar_itens replaces it with the server result. Its
    ''' codbarras, qtde, cod_produto and description columns are what the other methods read and
    ''' write.
    ''' </summary>
    Public tbdefeito_agrupado_incluir As New DataTable

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' &H200 is the Windows CS_NOCLOSE class style, which disables the window's Close
            ' command. Without it the form could be closed around the Salvar, Cancelar and Fechar
            ' links, which are the exits that dispose it.
            Const CP_NOCLOSE_BUTTON As Integer = &H200
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmDefeitoFornecedorIncluir_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Stays -1 when the operation is "I" or the parent row's cod_lojaemissao is null.
        ' navSalvar refuses to save while the store combo holds -1.
        Dim wn_linhafornecedor As Integer = -1
        If stDefeito.operacao <> "I" Then
            ' Reads the store from the row currently selected in frmDefeitosFornecedor. That row
            ' must still be the one being edited, because efetivar_defeito later writes back to
            ' the same selected row.
            With frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))
                If IsDBNull(.Item("cod_lojaemissao")) = False Then
                    wn_linhafornecedor = .Item("cod_lojaemissao")
                End If
            End With
        End If
        ' The store list comes from the parent form's tbLoja. The data source is bound first so
        ' that the EditValue set on the next line can match an existing store.
        LojaBindingSource.DataSource = frmDefeitosFornecedor.tbLoja
        cmbLoja.EditValue = wn_linhafornecedor
        Select Case stDefeito.operacao
            Case "I"
                fraCodigo.Visible = True
                navSalvar.Visible = True
                navExcluir.Visible = True
                navImprimir.Visible = False
                GridView1.Columns.Item("qtde").OptionsColumn.AllowFocus = True
                GridView1.Columns.Item("qtde").OptionsColumn.AllowEdit = True
                navCancelar.Caption = "Cancelar"
            Case "A"
                fraCodigo.Visible = True
                navSalvar.Visible = True
                navExcluir.Visible = True
                navImprimir.Visible = False
                GridView1.Columns.Item("qtde").OptionsColumn.AllowFocus = True
                GridView1.Columns.Item("qtde").OptionsColumn.AllowEdit = True
                navCancelar.Caption = "Cancelar"
            Case "P"
                fraCodigo.Visible = False
                navSalvar.Visible = False
                navExcluir.Visible = False
                navImprimir.Visible = True
                GridView1.Columns.Item("qtde").OptionsColumn.AllowFocus = False
                GridView1.Columns.Item("qtde").OptionsColumn.AllowEdit = False
                navCancelar.Caption = "Fechar"
                ' In read-only mode the grid's format conditions are removed, so the printout
                ' shows plain rows.
                GridView1.FormatConditions.Clear()
        End Select
        ' If loading fails, the form disposes itself before it is shown. An error has already been
        ' reported inside carregar_itens.
        If Not carregar_itens() Then
            Me.Dispose()
            Exit Sub
        End If
        LabelControl1.Text = stFornecedor.fantasia
        If stDefeito.operacao = "I" Then
            LabelControl3.Text = "NOVA"
        Else
            LabelControl3.Text = stDefeito.codigo
        End If
        TextEdit1.Text = ""
    End Sub
    ''' <summary>
    ''' Builds a query from the helper descriptor tables and fetches the stored items whose
    ''' cod_defeito equals stDefeito.codigo, sorted by model description and then colour. Its return
    ''' is untyped but holds True or False.
    ''' </summary>
    Function carregar_itens()
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "defeito_agrupado_item", "defeito_agrupado_item", 0)
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo.ncm")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo.cod_unidade")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "qtde")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(campos, "defeito_agrupado_item", "modelo_cor.precocusto")

        tabelas_SELECT_inserirjoin(join, "defeito_agrupado_item", "inner join produto on defeito_agrupado_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "defeito_agrupado_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "defeito_agrupado_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "defeito_agrupado_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(join, "defeito_agrupado_item", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Filters on the defect code held in stDefeito.codigo, passed as the "Int" type argument.
        tabelas_SELECT_inserirwhere(where, "defeito_agrupado_item", "defeito_agrupado_item.cod_defeito", "Int", stDefeito.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(order, "defeito_agrupado_item", "descricao_modelo")
        tabelas_SELECT_inserirorder(order, "defeito_agrupado_item", "cor_aux")

        ' The old rows are cleared before the call. If the request fails, the grid is left empty
        ' rather than showing stale items.
        tbdefeito_agrupado_incluir.Rows.Clear()
        Try
            exibir_aguardando()
            ' wc_tipoacesso "D" sends the request through WebServiceLocal. Any other value goes
            ' through the SOAP client returned by criar_obj_web(0). The same branching appears in
            ' incluir_produto_grid and efetivar_defeito.
            If wc_tipoacesso = "D" Then
                tbdefeito_agrupado_incluir = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim servico_web_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico_web_Retaguarda = criar_obj_web(0) '0= Põe o link da nuvem 1= pode ler no txt para q outro serviço
                tbdefeito_agrupado_incluir = servico_web_Retaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()
            ' A result that tb_Vazia rejects is treated as a server failure. The grid is bound
            ' only after a usable table comes back.
            If tb_Vazia(tbdefeito_agrupado_incluir) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                DefeitoagrupadoincluirBindingSource.DataSource = tbdefeito_agrupado_incluir
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' The Handled flag comes from so_numeros_dev, so keys it rejects never reach the editor.
        ' Enter is then used to submit the code.
        e.Handled = so_numeros_dev(e, TextEdit1)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit1.Text = Trim(TextEdit1.Text)
            ' The trimmed text passes through Val and then strzeron with 13 before lookup. This
            ' gives the same form of code whether it was typed or scanned, and the same conversion
            ' is used by SimpleButton1_Click.
            TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
            incluir_produto_grid(TextEdit1.Text)
            TextEdit1.Text = ""
            TextEdit1.Focus()
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
        incluir_produto_grid(TextEdit1.Text)
        TextEdit1.Text = ""
        TextEdit1.Focus()
    End Sub

    ''' <summary>
    ''' A barcode already in the grid only has its qtde raised by 1. A new barcode is looked up on
    ''' the server and appended with qtde 1. Example: scanning the same code twice gives one row
    ''' with qtde 2.
    ''' </summary>
    Function incluir_produto_grid(wc_codigoproduto As String) As Boolean
        Dim wl_fator As Boolean = True
        Dim wn_linha As Integer = -1
        ' Linear scan that stops at the first row whose codbarras equals the code, so each barcode
        ' maps to at most one grid row.
        For wn_contlinha = 0 To tbdefeito_agrupado_incluir.Rows.Count - 1
            With tbdefeito_agrupado_incluir.Rows(wn_contlinha)
                If .Item("codbarras") = wc_codigoproduto Then
                    wn_linha = wn_contlinha
                    Exit For
                End If
            End With
        Next wn_contlinha
        If wn_linha = -1 Then
            Dim tabelas As New DataTable("tabelas")
            Dim campos As New DataTable("campos")
            Dim join As New DataTable("join")
            Dim where As New DataTable("where")
            Dim order As New DataTable("order")
            Dim group As New DataTable("group")
            tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
            tabelas_SELECT_inserirtabela(tabelas, "produto", "produto", 0)
            tabelas_SELECT_inserircampos(campos, "produto", "produto.codbarras")
            tabelas_SELECT_inserircampos(campos, "produto", "modelo.descricao as modelo_descricao")
            tabelas_SELECT_inserircampos(campos, "produto", "modelo_cor.cor_aux")
            tabelas_SELECT_inserircampos(campos, "produto", "modelo_cor.precovenda")
            tabelas_SELECT_inserircampos(campos, "produto", "tamanho.descricao as tamanho_descricao")
            tabelas_SELECT_inserircampos(campos, "produto", "produto.codigo")
            tabelas_SELECT_inserircampos(campos, "produto", "marca.descricao as marca_descricao")

            tabelas_SELECT_inserirjoin(join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
            tabelas_SELECT_inserirjoin(join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
            tabelas_SELECT_inserirjoin(join, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
            tabelas_SELECT_inserirjoin(join, "produto", "inner join marca on modelo.cod_marca=marca.codigo")

            ' Filters products by barcode, passing the code as the "String" argument. The numeric
            ' argument is 0 because it is not used for this type.
            tabelas_SELECT_inserirwhere(where, "produto", "produto.codbarras", "String", 0, Today, wc_codigoproduto, 0, False, "=")

            Dim tbretorno As New DataTable
            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    tbretorno = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                Else
                    Dim servico_web_Retaguarda2 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    servico_web_Retaguarda2 = criar_obj_web(0) '0= Põe o link da nuvem 1= pode ler no txt para q outro serviço
                    tbretorno = servico_web_Retaguarda2.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                End If
                fechar_aguardando()
                ' Two failures are reported separately: a result rejected by tb_Vazia is shown as
                ' a server error, while a valid table with no rows means the barcode is unknown.
                If tb_Vazia(tbretorno) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                Else
                    If tbretorno.Rows.Count = 0 Then
                        mensagem("Atenção!", "Produto não cadastrado.")
                        Return False
                    End If
                    ' Rows.Add() with no values appends an empty row. The last row is then filled
                    ' with the columns that match the item query, mapping renamed fields such as
                    ' modelo_descricao to descricao_modelo.
                    tbdefeito_agrupado_incluir.Rows.Add()
                    With tbdefeito_agrupado_incluir.AsEnumerable.ElementAtOrDefault(tbdefeito_agrupado_incluir.Rows.Count - 1)
                        .Item("codbarras") = tbretorno.Rows(0).Item("codbarras")
                        .Item("descricao_modelo") = tbretorno.Rows(0).Item("modelo_descricao")
                        .Item("cor_aux") = tbretorno.Rows(0).Item("cor_aux")
                        .Item("descricao_tamanho") = tbretorno.Rows(0).Item("tamanho_descricao")
                        .Item("cod_produto") = tbretorno.Rows(0).Item("codigo")
                        .Item("descricao_marca") = tbretorno.Rows(0).Item("marca_descricao")
                        .Item("qtde") = 1
                    End With
                End If
                Return True
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try
        Else
            With tbdefeito_agrupado_incluir.Rows(wn_linha)
                ' Adds one to the existing quantity. Repeated scans of a known code never call the
                ' server.
                .Item("qtde") = .Item("qtde") + 1
            End With
            Return True
        End If

    End Function
    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        ' Configures frmModelos for selection only, with the supplier filter set to 0. frmDefeito
        ' opens only when the user confirms a model, and it is told that this form is the caller.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma = True Then
            stDefeito.formulario_chamada = Me.Name
            frmDefeito.ShowDialog()
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' -1 is the store value set in the load handler when no emitting store is known. Saving
        ' requires a store to be chosen.
        If cmbLoja.EditValue = -1 Then
            mensagem("Atenção!", "Informe a loja para emissão de NFe.")
            Exit Sub
        End If
        ' stDefeito.confirma is set only after the server accepts the save, and the form is
        ' disposed only in that case.
        If efetivar_defeito() Then
            stDefeito.confirma = True
            Me.Dispose()
        End If
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' The row index is taken from the grid view. Nothing happens unless linha_valida accepts
        ' the current row.
        If Not linha_valida(GridView1) Then Exit Sub
        With tbdefeito_agrupado_incluir.Rows(wn_linhadev(GridView1))
            If confirma("Excluir Linha", "Pode excluir produto: " & .Item("descricao_modelo") & " - " & .Item("cor_aux") & " - " & .Item("descricao_tamanho") & " ?") Then
                .Delete()
                ' AcceptChanges removes the deleted row from the table immediately. The
                ' index-based loops in incluir_produto_grid and efetivar_defeito would otherwise
                ' meet a row in Deleted state, and reading its Item throws.
                tbdefeito_agrupado_incluir.AcceptChanges()
            End If
        End With
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Two-line report header holding the defect number and the supplier's trade name.
        Dim wc_observacao As String = "Controle de Defeitos " & "nº " & stDefeito.codigo
        wc_observacao = wc_observacao & vbCrLf & "Fornecedor: " & stFornecedor.fantasia

        ImpressaoDev.botao_imprimir(GridControl1, GridView1, wc_observacao, False)
    End Sub
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' In "P" mode nothing can be changed, so the form closes without asking. In the other
        ' modes the user must confirm before edits are discarded.
        If stDefeito.operacao = "P" Then
            Me.Dispose()
            Exit Sub
        End If
        Dim wc_mensagem As String = "Deseja cancelar o processo de envio ?"
        If confirma("Cancelar", wc_mensagem) Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Packs the grid into a two-column item table, asks for confirmation, sends it, and checks the
    ''' first row of the reply. Returns True only when the reply's vf flag is true.
    ''' </summary>
    Function efetivar_defeito() As Boolean
        Dim Tbitem As New DataTable("itens")
        Try
            Tbitem.Columns.Add("cod_produto", GetType(Integer))
            Tbitem.Columns.Add("qtde", GetType(Integer))
            ' Copies only product code and quantity into Integer columns. A value that does not
            ' fit is caught and reported before the user is asked to confirm.
            For wn_contlinha = 0 To tbdefeito_agrupado_incluir.Rows.Count - 1
                With tbdefeito_agrupado_incluir.Rows(wn_contlinha)
                    Tbitem.Rows.Add()
                    Tbitem.Rows(Tbitem.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                    Tbitem.Rows(Tbitem.Rows.Count - 1).Item("qtde") = .Item("qtde")
                End With
            Next wn_contlinha
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

        If confirma("Confirmar", "Pode salvar o(s) envio(s) ?") = False Then
            Return False
        End If
        Dim wl_fator As Boolean = True
        Dim Tbcritica As New DataTable
        ' The total quantity sent to the server, and later written to the parent's qtde_pares, is
        ' the footer summary value of the grid's qtde column, not a count computed here.
        Dim wn_qtdegrid As Integer = GridView1.Columns.Item("qtde").SummaryItem.SummaryValue
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                Tbcritica = WebServiceLocal.frmDefeitoFornecedorIncluir_EfetivarNovo(wn_wregcliente, stUsuario.codigo, stFornecedor.codigo, wn_qtdegrid, stDefeito.codigo, stDefeito.operacao, Tbitem, frmDefeitosFornecedor.wn_cnpjfornecedor, cmbLoja.EditValue)
            Catch ex As Exception
                ' Any exception during the call only clears wl_fator. The Finally block still
                ' closes the waiting indicator, and the user sees a single connection message
                ' below.
                wl_fator = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico_web_Retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico_web_Retaguarda = criar_obj_web(0) '0= Põe o link da nuvem 1= pode ler no txt para q outro serviço
                Tbcritica = servico_web_Retaguarda.frmDefeitoFornecedorIncluir_EfetivarNovo(wn_wregcliente, stUsuario.codigo, stFornecedor.codigo, wn_qtdegrid, stDefeito.codigo, stDefeito.operacao, Tbitem, frmDefeitosFornecedor.wn_cnpjfornecedor, cmbLoja.EditValue)
            Catch ex As Exception
                wl_fator = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_fator = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server answers with a table whose first row carries vf and mensagem. When vf is
        ' false, its message is shown and the form stays open.
        If Tbcritica.Rows(0).Item("vf") = False Then
            erro_comum(Tbcritica.Rows(0).Item("mensagem"))
            Return False
        End If
        ' The server returns the defect code, which for "I" is the newly created one, and stores
        ' it in stDefeito.codigo.
        stDefeito.codigo = Tbcritica.Rows(0).Item("codigo")
        If stDefeito.operacao = "I" Then
            mensagem("Defeito", "Envio de Defeitos cadastrada.")
        Else
            ' For operations other than "I", the parent's selected row is updated with the new
            ' total and store. AcceptChanges then marks the row as unchanged, so it does not show
            ' as a pending edit.
            With frmDefeitosFornecedor
                .tbDefeito_agrupado.Rows(wn_linhadev(.GridView1)).Item("qtde_pares") = wn_qtdegrid
                .tbDefeito_agrupado.Rows(wn_linhadev(.GridView1)).Item("cod_lojaemissao") = cmbLoja.EditValue
                .tbDefeito_agrupado.AcceptChanges()
            End With
        End If
        Return True
    End Function


End Class
