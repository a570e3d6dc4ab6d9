''' <summary>
''' Distributes one model (stModelo) across the active stores of a purchase order and writes the
''' result into frmPedidoCompra's dataset. Load fetches the model's products, colors and the active
''' stores, builds one grade_loja row per store with a multiplier of 1, and lists only the grade
''' letters A–J whose column totals on frmPedidoCompra are non-zero. Each store, or each color when
''' per-color letters are used, gets a letter that maps to per-size quantities in
''' frmPedidoCompra.DsCompra.grade_letra, or the letter "X" for the custom per-size quantities kept
''' in the tamanhos table. Grid edits recompute store totals and the overall label. Confirm runs
''' consiste_grade_x, then consiste_campos or consiste_campos_letracor, and only if both return an
''' empty string does it append Pedcompra_item, Modelo and Modelo_cor rows, set stModelo.confirma
''' and dispose.
''' </summary>
Public Class frmGradeLoja

    ''' <summary>
    ''' True only while Load runs, so calcBruto_EditValueChanged does not overwrite the cost that
    ''' Load fills in from an existing item or from the last cost.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Products of the model, one row per color (cod_modelocor) and size (cod_tamanho); the source
    ''' for achar_codigo_produto and for the size list.
    ''' </summary>
    Dim tbProduto As New DataTable
    ''' <summary>
    ''' Colors of the model with the "ok" selection flag and an optional per-color "letra"; bound to
    ''' ModelocorBindingSource and edited through GridView2.
    ''' </summary>
    Dim tbModelo_cor_aux As New DataTable
    ''' <summary>
    ''' Active stores; the first row's prefixo_parcelamento decides whether the installment price
    ''' panel is shown.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim wl_temnovoproduto As Boolean
    ''' <summary>
    ''' Set on confirm when more than one letter is offered and at least one color has a letter; it
    ''' then selects per-color validation and per-color letters when the items are generated.
    ''' </summary>
    Dim wl_usaletracor As Boolean

    Private Sub frmGradeLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must stay True until all prices are loaded, because setting calcBruto below raises its
        ' change handler.
        wl_primeira = True
        wl_usaletracor = False
        lblQtdTotal.Text = ""
        ' If loading fails, the form is disposed before it is shown; carrega_dataset has already
        ' reported the error.
        If carrega_dataset() Then
            If tbLoja.Rows.Count <> 0 Then
                ' A blank prefix hides the installment price; otherwise that price box is
                ' captioned with the prefix, for example "Preço " followed by the trimmed prefix.
                If Trim(tbLoja.Rows(0)("prefixo_parcelamento")) = "" Then
                    painelParcelado.Visible = False
                Else
                    painelParcelado.Visible = True
                    fraParcelado.Text = "Preço " & Trim(tbLoja.Rows(0)("prefixo_parcelamento"))
                End If
                LabelControl1.Text = stModelo.descr_modelo
                lblBonificacao.Text = frmPedidoCompra.ButtonEdit1.Text
                lblMarkup.Text = "0,00"
                calcCusto.Value = 0
                calcVenda.Value = 0
                calcBruto.Value = 0
                calcParcelado.Value = 0
                ' Clearing first keeps new row indexes equal to w, so Rows(w) addresses the row
                ' just added and grade_loja row w matches tbLoja row w. Every store starts with
                ' multiplier 1 and no letter.
                DsCompra.grade_loja.Rows.Clear()
                For w = 0 To tbLoja.Rows.Count - 1
                    With tbLoja.Rows(w)
                        DsCompra.grade_loja.Rows.Add()
                        DsCompra.grade_loja.Rows(w)("cod_loja") = .Item("codigo")
                        DsCompra.grade_loja.Rows(w)("qtde") = 1
                        DsCompra.grade_loja.Rows(w)("letra") = ""
                    End With
                Next
                DsCompra.letras.Rows.Clear()
                ' A letter is offered only when frmPedidoCompra's summary for that column is
                ' non-zero; if only campoA and campoC have totals, letras holds A and C in that
                ' order.
                If frmPedidoCompra.GridView1.Columns("campoA").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "A"
                End If
                If frmPedidoCompra.GridView1.Columns("campoB").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "B"
                End If
                If frmPedidoCompra.GridView1.Columns("campoC").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "C"
                End If
                If frmPedidoCompra.GridView1.Columns("campoD").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "D"
                End If
                If frmPedidoCompra.GridView1.Columns("campoE").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "E"
                End If
                If frmPedidoCompra.GridView1.Columns("campoF").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "F"
                End If
                If frmPedidoCompra.GridView1.Columns("campoG").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "G"
                End If
                If frmPedidoCompra.GridView1.Columns("campoH").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "H"
                End If
                If frmPedidoCompra.GridView1.Columns("campoI").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "I"
                End If
                If frmPedidoCompra.GridView1.Columns("campoJ").SummaryItem.SummaryValue <> 0 Then
                    DsCompra.letras.Rows.Add()
                    DsCompra.letras.Rows(DsCompra.letras.Rows.Count - 1)("letra") = "J"
                End If
                ' With exactly one letter there is nothing to choose, so it is applied to every
                ' store right away and the letter column and replication frame are hidden. With
                ' zero or several letters both stay visible.
                If DsCompra.letras.Rows.Count = 1 Then
                    preencher_letras(DsCompra.letras.Rows(0)("letra"))
                    fraReplicar.Visible = False
                    GridView2.Columns("letra").Visible = False
                Else
                    fraReplicar.Visible = True
                    GridView2.Columns("letra").Visible = True
                End If
                ' Prices come from the first order item already holding this model; Exit For
                ' ignores later items of the same model.
                For w = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
                    With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(w)
                        If .Item("cod_modelo") = stModelo.cod_modelo Then
                            calcCusto.Value = .Item("precocusto")
                            calcVenda.Value = .Item("precovenda")
                            calcBruto.Value = .Item("precocustobruto")
                            calcParcelado.Value = .Item("precocompraparcelado")
                            Exit For
                        End If
                    End With
                Next
                If calcCusto.Value = 0 Then
                    ' With no cost found, the order parameter pedcompra_usarultimocusto decides
                    ' whether retorna_custo_atual_modelo supplies it, used as both net and gross
                    ' cost.
                    If frmPedidoCompra.dsPedCompra.Tables("parametros").Rows(0)("pedcompra_usarultimocusto") = True Then
                        Dim ct As Single = retorna_custo_atual_modelo(stModelo.cod_modelo)
                        calcCusto.Value = ct
                        calcBruto.Value = ct
                    End If
                End If
                ' Sizes are filled last; wl_primeira then turns False so later gross-price edits
                ' recompute the cost.
                preencher_tamanhos_disponiveis()
                wl_primeira = False
            Else
                ' tbLoja can reach this point with no rows only if tb_Vazia accepted it; the user
                ' is told and the form closes.
                mensagem("Atenção!", "Não existe nenhuma loja ativa")
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the tamanhos table used for the custom "X" grade: one row per distinct size
    ''' description among the model's products, each with qtdgrade 0 for the user to fill. Products
    ''' for colors cor1/P, cor1/M and cor2/P give the rows P and M. Duplicates are matched by
    ''' description, so when two size codes share a description, the first code seen is kept. It
    ''' always returns True.
    ''' </summary>
    Function preencher_tamanhos_disponiveis() As Boolean
        'a) Preencher Tamanhos disponíveis no modelo.
        Dim wc_tamanho As String
        Dim wn_cod_tamanho As Integer
        Dim i As Integer
        Dim wl_incluir As Boolean
        DsCompra.tamanhos.Rows.Clear()
        For w = 0 To tbProduto.Rows.Count - 1
            wl_incluir = True
            ' The description is looked up through find_dataset in frmPedidoCompra's Tamanho
            ' table, passing the codigo and descricao column names and the product's size code.
            wc_tamanho = find_dataset(frmPedidoCompra.dsPedCompra.Tables("Tamanho"), "codigo", "descricao", tbProduto.Rows(w)("cod_tamanho"))
            wn_cod_tamanho = tbProduto.Rows(w)("cod_tamanho")
            ' Linear scan of the rows added so far; wl_incluir turns False on the first
            ' description match.
            For i = 0 To DsCompra.tamanhos.Rows.Count - 1
                With DsCompra.tamanhos.Rows(i)
                    If .Item("descricao") = wc_tamanho Then
                        wl_incluir = False
                        Exit For
                    End If
                End With
            Next
            If wl_incluir Then
                DsCompra.tamanhos.Rows.Add()
                DsCompra.tamanhos.Rows(DsCompra.tamanhos.Rows.Count - 1)("descricao") = wc_tamanho
                DsCompra.tamanhos.Rows(DsCompra.tamanhos.Rows.Count - 1)("qtdgrade") = 0
                DsCompra.tamanhos.Rows(DsCompra.tamanhos.Rows.Count - 1)("cod_tamanho") = wn_cod_tamanho
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Fetches the model's products and colors and the active stores, then binds them to the form.
    ''' Returns False after showing an error when any table fails tb_Vazia or when any call throws;
    ''' Load then disposes the form.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbProduto.Rows.Clear()
        tbModelo_cor_aux.Rows.Clear()
        tbLoja.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' wc_tipoacesso "D" uses WebServiceLocal; any other value uses the client returned by
            ' criar_obj_web(0). Both paths call the same three methods with wn_wregcliente.
            If wc_tipoacesso = "D" Then
                tbProduto = WebServiceLocal.dsProduto_produto_codmodelo(wn_wregcliente, stModelo.cod_modelo)
                tbModelo_cor_aux = WebServiceLocal.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim nvrest As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                nvrest = criar_obj_web(0)
                tbProduto = nvrest.dsProduto_produto_codmodelo(wn_wregcliente, stModelo.cod_modelo)
                tbModelo_cor_aux = nvrest.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
                tbLoja = nvrest.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            ' Or, not OrElse, so tb_Vazia runs on all three tables. If it returns True for any of
            ' them, the load fails.
            If tb_Vazia(tbProduto) Or tb_Vazia(tbModelo_cor_aux) Or tb_Vazia(tbLoja) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' The service calls replaced the DataTable objects cleared above, so the binding
                ' sources must be pointed at the new instances here, after the check.
                fechar_aguardando()
                ProdutoBindingSource.DataSource = tbProduto
                ModelocorBindingSource.DataSource = tbModelo_cor_aux
                LojaBindingSource.DataSource = tbLoja
                Return True
            End If
        Catch ex As Exception
            ' The wait indicator is closed on every exit path before a message is shown, so it
            ' never stays open over the error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs after a store row is edited. It checks the letter: "X" is accepted only when the custom
    ''' grade has some quantity, and any other letter only if it is listed in letras. A rejected
    ''' letter is blanked with total 0, and the sub exits without refreshing the label.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        If Not linha_valida(GridView1) Then Exit Sub
        '-----------------------------
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        ' Trim turns the multiplier into text, which is then converted implicitly to Integer.
        Dim wn_qtde As Integer = Trim(DsCompra.grade_loja.Rows(wn_linha)("qtde"))
        Dim wc_letra As String = Trim(DsCompra.grade_loja.Rows(wn_linha)("letra").ToString)
        Dim w As Integer
        If wc_letra <> "" Then
            Dim l_letra As Boolean = False
            If wc_letra = "X" Then
                Dim qtd As Integer = 0
                For w = 0 To DsCompra.tamanhos.Rows.Count - 1
                    qtd += DsCompra.tamanhos.Rows(w)("qtdgrade")
                Next
                ' An "X" letter with every qtdgrade at 0 would give a zero grade, so it is
                ' rejected like an unknown letter.
                If qtd = 0 Then
                    DsCompra.grade_loja.Rows(wn_linha)("letra") = ""
                    DsCompra.grade_loja.Rows(wn_linha)("total") = 0
                    Exit Sub
                End If
            Else
                For w = 0 To DsCompra.letras.Rows.Count - 1
                    If DsCompra.letras.Rows(w)("letra") = wc_letra Then
                        l_letra = True
                    End If
                Next
                If l_letra = False Then
                    DsCompra.grade_loja.Rows(wn_linha)("letra") = ""
                    DsCompra.grade_loja.Rows(wn_linha)("total") = 0
                    Exit Sub
                End If
            End If
        End If
        ' A multiplier of 0 or a blank letter gives total 0. Otherwise calcular_total applies, so
        ' letter A with column values 1, 2 and 1 and multiplier 3 gives 12.
        If wn_qtde = 0 Or wc_letra = "" Then
            DsCompra.grade_loja.Rows(wn_linha)("total") = 0
        Else
            DsCompra.grade_loja.Rows(wn_linha)("total") = calcular_total(wn_linha, wc_letra, wn_qtde)
        End If
        mostrar_total_final()

    End Sub

    ''' <summary>
    ''' Runs after a color row is edited. The color's letter must be listed in letras; "X" never is,
    ''' so it cannot be set per color. A rejected letter is blanked and the sub exits without
    ''' refreshing the label. Otherwise the total label is refreshed, since the "ok" flag affects
    ''' it.
    ''' </summary>
    Private Sub GridView2_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        If Not linha_valida(GridView2) Then Exit Sub
        '-----------------------------
        Dim wn_linha As Integer = wn_linhadev(GridView2)
        ' The row index returned by wn_linhadev(GridView2) addresses tbModelo_cor_aux directly.
        Dim wc_letra As String = Trim(tbModelo_cor_aux.Rows(wn_linha)("letra").ToString)
        Dim w As Integer
        If wc_letra <> "" Then
            Dim l_letra As Boolean = False
            For w = 0 To DsCompra.letras.Rows.Count - 1
                If DsCompra.letras.Rows(w)("letra") = wc_letra Then
                    l_letra = True
                End If
            Next
            If l_letra = False Then
                tbModelo_cor_aux.Rows(wn_linha)("letra") = ""
                Exit Sub
            End If
        End If
        mostrar_total_final()

    End Sub
    ''' <summary>
    ''' Sets the same letter on every store and recomputes each total. Load uses it when only one
    ''' letter is available. Always returns True.
    ''' </summary>
    Function preencher_letras(wc_letra As String) As Boolean
        Dim wn_qtde As Integer
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                wn_qtde = Trim(.Item("qtde"))
                .Item("letra") = wc_letra
                If wn_qtde = 0 Or wc_letra = "" Then
                    .Item("total") = 0
                Else
                    .Item("total") = calcular_total(w, wc_letra, wn_qtde)
                End If
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Total pieces for one store: the grade's pieces per size summed, then multiplied by the
    ''' store's multiplier. For "X" the sum is over tamanhos.qtdgrade, so sizes 2, 0 and 3 with
    ''' multiplier 4 give 20. For a letter, the sum is over the non-null values of the "campo" +
    ''' letter column in frmPedidoCompra.DsCompra.grade_letra.
    ''' </summary>
    Function calcular_total(wn_linha As Integer, wc_letra As String, wn_qtdgrade As Integer) As Integer
        Dim i As Integer
        Dim wn_qtditemtotal As Integer = 0
        If wc_letra = "X" Then
            For i = 0 To DsCompra.tamanhos.Rows.Count - 1
                wn_qtditemtotal = wn_qtditemtotal + DsCompra.tamanhos.Rows(i)("qtdgrade")
            Next
        Else
            With frmPedidoCompra.DsCompra.grade_letra
                For i = 0 To .Rows.Count - 1
                    ' Null cells are skipped, so a size the grade leaves empty adds nothing.
                    If Not IsDBNull(.Rows(i)("campo" & wc_letra)) Then
                        If .Rows(i)("campo" & wc_letra) <> 0 Then
                            wn_qtditemtotal = wn_qtditemtotal + .Rows(i)("campo" & wc_letra)
                        End If
                    End If
                Next
            End With
        End If
        Return wn_qtditemtotal * wn_qtdgrade
    End Function

    ''' <summary>
    ''' Closes without touching frmPedidoCompra's dataset or stModelo.confirma.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Confirm. It commits pending grid edits, picks store-letter or color-letter mode, and
    ''' validates. On success it generates one order item per selected color, per store with a
    ''' non-zero multiplier, per size with quantity in the chosen grade. It then registers the model
    ''' and colors in frmPedidoCompra.dsPedCompra and closes. On failure it shows the first
    ''' validation message and stays open.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim w, i As Integer
        Dim wc_mensagem As String
        Dim wc_letra As String

        ' EndEdit commits values still in an editor, so the loops below see what the user typed
        ' last.
        Me.ModelocorBindingSource.EndEdit()
        Me.GradelojaBindingSource.EndEdit()
        wc_mensagem = ""
        Call exibir_aguardando()
        wl_usaletracor = False
        ' Per-color letters count only when more than one letter is offered. With a single letter,
        ' Load already assigned it to every store.
        If DsCompra.letras.Rows.Count > 1 Then
            For w = 0 To tbModelo_cor_aux.Rows.Count - 1
                With tbModelo_cor_aux.Rows(w)
                    If Not IsDBNull(.Item("letra")) Then
                        If Trim(.Item("letra")) <> "" Then
                            wl_usaletracor = True
                            Exit For
                        End If
                    End If
                End With
            Next
        End If
        ' The mixed-grade check comes first, so in either mode any mix of "X" and letters across
        ' stores is refused before other validation.
        wc_mensagem = consiste_grade_x()
        If wc_mensagem <> "" Then
            fechar_aguardando()
            mensagem("Atenção!", wc_mensagem)
            Exit Sub
        End If
        If wl_usaletracor Then
            wc_mensagem = consiste_campos_letracor()
        Else
            wc_mensagem = consiste_campos()
        End If
        If wc_mensagem <> "" Then
            fechar_aguardando()
            mensagem("Atenção!", wc_mensagem)
        Else
            For w = 0 To tbModelo_cor_aux.Rows.Count - 1
                With tbModelo_cor_aux.Rows(w)
                    ' Only colors marked ok generate items; stores with multiplier 0 or an empty
                    ' letter are skipped.
                    If .Item("ok") = True Then
                        For wl = 0 To DsCompra.grade_loja.Rows.Count - 1
                            With DsCompra.grade_loja.Rows(wl)
                                If .Item("qtde") <> 0 Then
                                    ' In color mode every store uses the color's letter, so a
                                    ' color with letter B yields items for each store that has a
                                    ' multiplier.
                                    If wl_usaletracor Then
                                        wc_letra = tbModelo_cor_aux.Rows(w)("letra")
                                    Else
                                        wc_letra = DsCompra.grade_loja.Rows(wl)("letra")
                                    End If
                                    If wc_letra <> "" Then
                                        ' Custom grade: one item per size whose qtdgrade is
                                        ' non-zero and not null, taking the size code from
                                        ' tamanhos.
                                        If wc_letra = "X" Then
                                            For t = 0 To DsCompra.tamanhos.Rows.Count - 1
                                                With DsCompra.tamanhos.Rows(t)
                                                    If Not IsDBNull(.Item("qtdgrade")) Then
                                                        If .Item("qtdgrade") <> 0 Then
                                                            frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Add()
                                                            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1)
                                                                .Item("cod_pedcompra") = stPedido.codigo
                                                                .Item("cod_loja") = DsCompra.grade_loja.Rows(wl)("cod_loja")
                                                                ' achar_codigo_produto returns 0 when the model has
                                                                ' no product for this color and size.
                                                                .Item("cod_produto") = Me.achar_codigo_produto(tbModelo_cor_aux.Rows(w)("codigo"), DsCompra.tamanhos.Rows(t)("cod_tamanho"))
                                                                .Item("precocustobruto") = calcBruto.Value
                                                                .Item("precocusto") = calcCusto.Value
                                                                .Item("precovenda") = calcVenda.Value
                                                                .Item("precocompraparcelado") = calcParcelado.Value
                                                                ' Ordered quantity is the size quantity times the
                                                                ' store multiplier, so 3 per size at multiplier 2
                                                                ' gives 6. Saldo starts equal to it and recebido at
                                                                ' 0.
                                                                .Item("qtde") = DsCompra.tamanhos.Rows(t)("qtdgrade") * DsCompra.grade_loja.Rows(wl)("qtde")
                                                                .Item("recebido") = 0
                                                                .Item("saldo") = DsCompra.tamanhos.Rows(t)("qtdgrade") * DsCompra.grade_loja.Rows(wl)("qtde")
                                                                .Item("cod_modelo") = stModelo.cod_modelo
                                                                .Item("cod_modelocor") = tbModelo_cor_aux.Rows(w)("codigo")
                                                                .Item("cod_cor") = tbModelo_cor_aux.Rows(w)("cod_cor")
                                                                .Item("cod_tamanho") = DsCompra.tamanhos.Rows(t)("cod_tamanho")
                                                            End With
                                                        End If
                                                    End If
                                                End With
                                            Next
                                        Else
                                            ' Letter grade: one item per grade_letra row whose
                                            ' column for the letter is non-null and non-zero,
                                            ' taking the size code from that row.
                                            With frmPedidoCompra.DsCompra.grade_letra
                                                For t = 0 To .Rows.Count - 1
                                                    If Not IsDBNull(.Rows(t)("campo" & wc_letra)) Then
                                                        If .Rows(t)("campo" & wc_letra) <> 0 Then
                                                            frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Add()
                                                            With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1)
                                                                .Item("cod_pedcompra") = stPedido.codigo
                                                                .Item("cod_loja") = DsCompra.grade_loja.Rows(wl)("cod_loja")
                                                                .Item("cod_produto") = Me.achar_codigo_produto(tbModelo_cor_aux.Rows(w)("codigo"), frmPedidoCompra.DsCompra.grade_letra.Rows(t)("cod_tamanho"))
                                                                .Item("precocustobruto") = calcBruto.Value
                                                                .Item("precocusto") = calcCusto.Value
                                                                .Item("precovenda") = calcVenda.Value
                                                                .Item("precocompraparcelado") = calcParcelado.Value
                                                                ' Same rule as the custom grade: the grade's cell
                                                                ' value times the store multiplier, for both qtde
                                                                ' and saldo.
                                                                .Item("qtde") = frmPedidoCompra.DsCompra.grade_letra.Rows(t)("campo" & wc_letra) * DsCompra.grade_loja.Rows(wl)("qtde")
                                                                .Item("recebido") = 0
                                                                .Item("saldo") = frmPedidoCompra.DsCompra.grade_letra.Rows(t)("campo" & wc_letra) * DsCompra.grade_loja.Rows(wl)("qtde")
                                                                .Item("cod_modelo") = stModelo.cod_modelo
                                                                .Item("cod_modelocor") = tbModelo_cor_aux.Rows(w)("codigo")
                                                                .Item("cod_cor") = tbModelo_cor_aux.Rows(w)("cod_cor")
                                                                .Item("cod_tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(t)("cod_tamanho")
                                                            End With
                                                        End If
                                                    End If
                                                Next
                                            End With
                                        End If
                                    End If
                                End If
                            End With
                        Next
                    End If
                End With
            Next
            ' The model is added to the order's Modelo table only when no row already has its
            ' code. Its description is the model text followed by the gender in parentheses.
            Dim l_incluir_no_modelo As Boolean = True
            For w = 0 To frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Count - 1
                With frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows(w)
                    If .Item("codigo") = stModelo.cod_modelo Then
                        l_incluir_no_modelo = False
                        Exit For
                    End If
                End With
            Next
            If l_incluir_no_modelo Then
                frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Add()
                With frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows(frmPedidoCompra.dsPedCompra.Tables("Modelo").Rows.Count - 1)
                    .Item("codigo") = stModelo.cod_modelo
                    .Item("descricao") = stModelo.descr_modelo & " (" & stModelo.descr_genero & ")"
                    .Item("cod_marca") = stModelo.cod_marca
                End With
            End If
            '*************Gravar em modelo_cor
            Dim l_ok As Boolean = True
            ' Each selected color is added to Modelo_cor unless a row with the same cod_cor and
            ' codigo exists. Sale price and initial sale price both take the current calcVenda
            ' value.
            For w = 0 To tbModelo_cor_aux.Rows.Count - 1
                With tbModelo_cor_aux.Rows(w)
                    If .Item("ok") = True Then
                        l_ok = True
                        For i = 0 To frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Count - 1
                            With frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows(i)
                                If .Item("cod_cor") = tbModelo_cor_aux.Rows(w)("cod_cor") And .Item("codigo") = tbModelo_cor_aux.Rows(w)("codigo") Then
                                    l_ok = False
                                    Exit For
                                End If
                            End With
                        Next
                        If l_ok Then
                            frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Add()
                            With frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows(frmPedidoCompra.dsPedCompra.Tables("Modelo_cor").Rows.Count - 1)
                                .Item("codigo") = tbModelo_cor_aux.Rows(w)("codigo")
                                .Item("cod_modelo") = tbModelo_cor_aux.Rows(w)("cod_modelo")
                                .Item("cod_cor") = tbModelo_cor_aux.Rows(w)("cod_cor")
                                .Item("cor_aux") = tbModelo_cor_aux.Rows(w)("cor_aux")
                                .Item("precocusto") = calcCusto.Value
                                .Item("precovenda") = calcVenda.Value
                                .Item("precovendainicial") = calcVenda.Value
                                .Item("dtrecebepri") = tbModelo_cor_aux.Rows(w)("dtrecebepri")
                            End With
                        End If
                    End If
                End With
            Next
            fechar_aguardando()
            ' confirma is set only on this successful path; closing with SimpleButton7 leaves it
            ' unchanged.
            stModelo.confirma = True
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns an error text when some stores use "X" and others use a defined letter, otherwise an
    ''' empty string. Every store counts, including those with multiplier 0, and blank letters are
    ''' ignored. When frmPedidoCompra has no grade_letra rows the check is skipped.
    ''' </summary>
    Function consiste_grade_x() As String
        Me.GradelojaBindingSource.EndEdit()
        Me.GridView1.PostEditor()
        consiste_grade_x = ""
        If frmPedidoCompra.DsCompra.grade_letra.Rows.Count = 0 Then Exit Function
        Dim w As Integer
        Dim l_x As Boolean = False
        Dim l_diferente_x As Boolean = False
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                If Trim(.Item("letra")) <> "" Then
                    If Trim(.Item("letra")) = "X" Then
                        l_x = True
                    Else
                        l_diferente_x = True
                    End If
                End If
            End With
        Next
        If l_x And l_diferente_x Then
            consiste_grade_x = "Não pode ser usada grade definida e grade 'X' no mesmo lançamento."
        End If
    End Function

    ''' <summary>
    ''' Validation for store-letter mode. It returns the first failing rule's message, or an empty
    ''' string. The checks run in order: gross price, sale price, at least one selected color,
    ''' duplicate color per store, at least one store quantity, at least one store letter, and sizes
    ''' missing from the product list. The price checks also move focus to the offending field.
    ''' </summary>
    Function consiste_campos() As String
        Me.GradelojaBindingSource.EndEdit()
        Me.GridView1.PostEditor()
        consiste_campos = ""
        If calcBruto.Value = 0 Then
            consiste_campos = "Informe o preço de bruto."
            calcBruto.Focus()
            Exit Function
        End If
        If calcVenda.Value = 0 Then
            consiste_campos = "Informe o preço de venda."
            calcVenda.Focus()
            Exit Function
        End If
        If calcVenda.Value = 0 Then
            consiste_campos = "Informe o preço de venda."
            calcVenda.Focus()
            Exit Function
        End If
        Dim w, i, wl As Integer
        Dim wc_letra As String

        Dim l_selecionada As Boolean = False
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            If tbModelo_cor_aux.Rows(w)("ok") = True Then
                l_selecionada = True
            End If
        Next
        If l_selecionada = False Then
            consiste_campos = "Selecione a(s) cor(es) para inclusão no pedido."
            Exit Function
        End If
        ' Null multipliers become 0 in the table itself, so the comparisons that follow, and
        ' SimpleButton6 afterwards, see numbers.
        For wl = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(wl)
                If IsDBNull(.Item("qtde")) Then
                    .Item("qtde") = 0
                End If
            End With
        Next


        ' A selected color already in Pedcompra_item for a store is refused when that store now
        ' has both a multiplier and a letter; stores with multiplier 0 do not conflict. The
        ' message names the color's descricao.
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(w)
                If .Item("ok") = True Then
                    For i = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
                        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(i)
                            If tbModelo_cor_aux.Rows(w)("codigo") = .Item("cod_modelocor") Then
                                For wl = 0 To DsCompra.grade_loja.Rows.Count - 1
                                    If DsCompra.grade_loja.Rows(wl)("cod_loja") = .Item("cod_loja") Then
                                        If Not IsDBNull(DsCompra.grade_loja.Rows(wl)("letra")) Then
                                            If DsCompra.grade_loja.Rows(wl)("qtde") <> 0 And DsCompra.grade_loja.Rows(wl)("letra") <> "" Then
                                                consiste_campos = "A cor: " & tbModelo_cor_aux.Rows(w)("descricao") & " já foi incluída neste pedido/loja."
                                                Exit Function
                                            End If
                                        End If
                                    End If
                                Next
                            End If
                        End With
                    Next
                End If
            End With
        Next
        ' Letter and quantity are checked independently, so one store with a letter and another
        ' with a quantity passes both tests.
        Dim l_temletra As Boolean = False
        Dim l_temquantidade As Boolean = False
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                If .Item("letra") <> "" Then
                    l_temletra = True
                End If
                If Not IsDBNull(.Item("qtde")) Then
                    If .Item("qtde") <> 0 Then
                        l_temquantidade = True
                    End If
                End If
            End With
        Next
        If l_temquantidade = False Then
            consiste_campos = "Selecione a quantidade para pelo menos uma loja."
            Exit Function
        End If

        If l_temletra = False Then
            consiste_campos = "Selecione a grade a ser utilzado por loja."
            Exit Function
        End If
        '************************************
        '21/09/2023 - Criar exceção se o tamanho não existir ao incluir no pedido
        '************************************
        DsCompra.tamanhos_incluir.Rows.Clear()
        Dim wc_tamanhos As String = ""
        Dim l_encontrado As Boolean = False
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                If .Item("qtde") <> 0 Then
                    wc_letra = DsCompra.grade_loja.Rows(w)("letra")
                    If wc_letra <> "" Then
                        With frmPedidoCompra.DsCompra.grade_letra
                            For i = 0 To .Rows.Count - 1
                                If Not IsDBNull(.Rows(i)("campo" & wc_letra)) Then
                                    If .Rows(i)("campo" & wc_letra) <> 0 Then
                                        If falta_tamanho_cor_selecionada(frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho")) Then
                                            l_encontrado = False
                                            For wt = 0 To DsCompra.tamanhos_incluir.Rows.Count - 1
                                                If DsCompra.tamanhos_incluir.Rows(wt)("cod_tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho") Then
                                                    l_encontrado = True
                                                    Exit For
                                                End If
                                            Next
                                            If Not l_encontrado Then
                                                DsCompra.tamanhos_incluir.Rows.Add()
                                                DsCompra.tamanhos_incluir.Rows(DsCompra.tamanhos_incluir.Rows.Count - 1)("cod_tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho")
                                                DsCompra.tamanhos_incluir.Rows(DsCompra.tamanhos_incluir.Rows.Count - 1)("tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("tamanho")
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End With
                    End If
                End If
            End With
        Next
        If DsCompra.tamanhos_incluir.Rows.Count <> 0 Then
            ' Joins the size names with ", " and puts " e " before the last; P, M and G become "P,
            ' M e G". The singular or plural sentence is chosen by the count.
            For w = 0 To DsCompra.tamanhos_incluir.Rows.Count - 1
                With DsCompra.tamanhos_incluir.Rows(w)
                    If w = 0 Then
                        wc_tamanhos = .Item("tamanho")
                    Else
                        If w = DsCompra.tamanhos_incluir.Rows.Count - 1 Then
                            wc_tamanhos = wc_tamanhos & " e " & .Item("tamanho")
                        Else
                            wc_tamanhos = wc_tamanhos & ", " & .Item("tamanho")
                        End If
                    End If
                End With
            Next
            If DsCompra.tamanhos_incluir.Rows.Count = 1 Then
                wc_tamanhos = "O tamanho " & wc_tamanhos & " não exite no cadastro do produto " & stModelo.descr_modelo & "."
            Else
                wc_tamanhos = "Os tamanhos " & wc_tamanhos & " não existem no cadastro do produto " & stModelo.descr_modelo & "."
            End If
            consiste_campos = wc_tamanhos
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Validation for color-letter mode, returning the first message or an empty string. It checks
    ''' prices, normalizes color letters, and requires a selected color that has a letter. It then
    ''' runs the duplicate check against each store with a multiplier, requires a store quantity,
    ''' and rejects sizes that the chosen letter needs but the color lacks as a product.
    ''' </summary>
    Function consiste_campos_letracor() As String
        consiste_campos_letracor = ""
        If calcBruto.Value = 0 Then
            consiste_campos_letracor = "Informe o preço de bruto."
            calcBruto.Focus()
            Exit Function
        End If
        If calcVenda.Value = 0 Then
            consiste_campos_letracor = "Informe o preço de venda."
            calcVenda.Focus()
            Exit Function
        End If
        If calcVenda.Value = 0 Then
            consiste_campos_letracor = "Informe o preço de venda."
            calcVenda.Focus()
            Exit Function
        End If
        Dim w, i, wl As Integer
        Dim wc_letra As String
        ' Null letters become "" and the rest are trimmed. AcceptChanges then commits these edits,
        ' so the comparisons below see plain strings.
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(w)
                If IsDBNull(.Item("letra")) Then
                    .Item("letra") = ""
                Else
                    .Item("letra") = Trim(.Item("letra"))
                End If
            End With
        Next
        tbModelo_cor_aux.AcceptChanges()
        Dim l_selecionada As Boolean = False
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            If tbModelo_cor_aux.Rows(w)("ok") = True Then
                l_selecionada = True
                Exit For
            End If
        Next
        If l_selecionada = False Then
            consiste_campos_letracor = "Selecione a(s) cor(es) para inclusão no pedido."
            Exit Function
        End If

        ' Every selected color must carry a letter; one blank among them fails the whole check.
        Dim l_selecionada2 As Boolean = True
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(w)
                If .Item("ok") = True And .Item("letra") = "" Then
                    l_selecionada2 = False
                End If
            End With
        Next
        If l_selecionada2 = False Then
            consiste_campos_letracor = "Escolha a Letra da Grade para as cores selecionadas."
            Exit Function
        End If
        For wl = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(wl)
                If IsDBNull(.Item("qtde")) Then
                    .Item("qtde") = 0
                End If
            End With
        Next
        ' A selected color already ordered for a store conflicts when that store now has a
        ' non-zero multiplier.
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            If tbModelo_cor_aux.Rows(w)("ok") = True Then
                For i = 0 To frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
                    With frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item").Rows(i)
                        If tbModelo_cor_aux.Rows(w)("codigo") = .Item("cod_modelocor") Then
                            For wl = 0 To DsCompra.grade_loja.Rows.Count - 1
                                If DsCompra.grade_loja.Rows(wl)("cod_loja") = .Item("cod_loja") Then
                                    If Not IsDBNull(tbModelo_cor_aux.Rows(w)("letra")) Then
                                        If DsCompra.grade_loja.Rows(wl)("qtde") <> 0 And tbModelo_cor_aux.Rows(w)("letra") <> "" Then
                                            consiste_campos_letracor = "A cor: " & tbModelo_cor_aux.Rows(w)("descricao") & " já foi incluída neste pedido/loja."
                                            Exit Function
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    End With
                Next
            End If
        Next
        Dim l_temquantidade As Boolean = False
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                If Not IsDBNull(.Item("qtde")) Then
                    If .Item("qtde") <> 0 Then
                        l_temquantidade = True
                    End If
                End If
            End With
        Next
        If l_temquantidade = False Then
            consiste_campos_letracor = "Selecione a quantidade para pelo menos uma loja."
            Exit Function
        End If
        DsCompra.tamanhos_incluir.Rows.Clear()
        Dim wc_tamanhos As String = ""
        Dim l_encontrado As Boolean = False
        ' Unlike consiste_campos, each color is checked against its own letter. A size is reported
        ' when achar_codigo_produto returns 0 for that color and size.
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(w)
                If .Item("ok") = True Then
                    wc_letra = tbModelo_cor_aux.Rows(w)("letra")
                    If wc_letra <> "" Then
                        With frmPedidoCompra.DsCompra.grade_letra
                            For i = 0 To .Rows.Count - 1
                                If Not IsDBNull(.Rows(i)("campo" & wc_letra)) Then
                                    If .Rows(i)("campo" & wc_letra) <> 0 Then
                                        If achar_codigo_produto(tbModelo_cor_aux.Rows(w)("codigo"), frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho")) = 0 Then
                                            l_encontrado = False
                                            For wt = 0 To DsCompra.tamanhos_incluir.Rows.Count - 1
                                                If DsCompra.tamanhos_incluir.Rows(wt)("cod_tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho") Then
                                                    l_encontrado = True
                                                    Exit For
                                                End If
                                            Next
                                            If Not l_encontrado Then
                                                DsCompra.tamanhos_incluir.Rows.Add()
                                                DsCompra.tamanhos_incluir.Rows(DsCompra.tamanhos_incluir.Rows.Count - 1)("cod_tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("cod_tamanho")
                                                DsCompra.tamanhos_incluir.Rows(DsCompra.tamanhos_incluir.Rows.Count - 1)("tamanho") = frmPedidoCompra.DsCompra.grade_letra.Rows(i)("tamanho")
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End With
                    End If
                End If
            End With
        Next
        If DsCompra.tamanhos_incluir.Rows.Count <> 0 Then
            ' Same message layout as consiste_campos: comma-separated names, " e " before the
            ' last, singular or plural by count.
            For w = 0 To DsCompra.tamanhos_incluir.Rows.Count - 1
                With DsCompra.tamanhos_incluir.Rows(w)
                    If w = 0 Then
                        wc_tamanhos = .Item("tamanho")
                    Else
                        If w = DsCompra.tamanhos_incluir.Rows.Count - 1 Then
                            wc_tamanhos = wc_tamanhos & " e " & .Item("tamanho")
                        Else
                            wc_tamanhos = wc_tamanhos & ", " & .Item("tamanho")
                        End If
                    End If
                End With
            Next
            If DsCompra.tamanhos_incluir.Rows.Count = 1 Then
                wc_tamanhos = "O tamanho " & wc_tamanhos & " não exite no cadastro do produto " & stModelo.descr_modelo & "."
            Else
                wc_tamanhos = "Os tamanhos " & wc_tamanhos & " não existem no cadastro do produto " & stModelo.descr_modelo & "."
            End If
            consiste_campos_letracor = wc_tamanhos
            Exit Function
        End If
    End Function


    ''' <summary>
    ''' Linear search of tbProduto for the product with this color and size; the first match wins.
    ''' It returns 0 when none exists, and callers treat 0 as a missing product.
    ''' </summary>
    Function achar_codigo_produto(wn_codmodelocor As Integer, wn_cod_tamanho As Integer) As Integer
        For w = 0 To tbProduto.Rows.Count - 1
            With tbProduto.Rows(w)
                If .Item("cod_modelocor") = wn_codmodelocor And .Item("cod_tamanho") = wn_cod_tamanho Then
                    Return .Item("codigo")
                End If
            End With
        Next
        Return 0
    End Function

    ''' <summary>
    ''' True as soon as any selected color lacks a product in this size. Unselected colors are
    ''' ignored, and with none selected the result is False.
    ''' </summary>
    Private Function falta_tamanho_cor_selecionada(wn_cod_tamanho As Integer) As Boolean
        For wc = 0 To tbModelo_cor_aux.Rows.Count - 1
            If tbModelo_cor_aux.Rows(wc)("ok") = True Then
                If achar_codigo_produto(tbModelo_cor_aux.Rows(wc)("codigo"), wn_cod_tamanho) = 0 Then Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Once Load has finished, a new gross price recomputes the net cost through
    ''' calcula_bonificacao, using discounts desc1 to desc5 from the order header (first Pedcompra
    ''' row). Setting calcCusto then raises its own handler, which refreshes the markup.
    ''' </summary>
    Private Sub calcBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calcBruto.EditValueChanged
        If wl_primeira Then Exit Sub
        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
            calcCusto.Value = CType(calcula_bonificacao(calcBruto.Value, .Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5")), Decimal)
        End With
    End Sub

    Private Sub calcVenda_EditValueChanged(sender As Object, e As EventArgs) Handles calcVenda.EditValueChanged
        ' Markup from the current cost and sale price, formatted with two decimals; both price
        ' handlers do this so either change refreshes it.
        lblMarkup.Text = Format(calcula_markup(calcCusto.Value, calcVenda.Value), "n2")
    End Sub

    Private Sub calcCusto_EditValueChanged(sender As Object, e As EventArgs) Handles calcCusto.EditValueChanged
        lblMarkup.Text = Format(calcula_markup(calcCusto.Value, calcVenda.Value), "n2")
    End Sub

    ''' <summary>
    ''' Copies the first store's letter to every store and recomputes their totals; a store with
    ''' multiplier 0 gets total 0. A null or blank letter on the first store only shows a message.
    ''' AcceptChanges commits the new values.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If DsCompra.grade_loja.Rows.Count = 0 Then Exit Sub
        Dim wc_letra As String = ""
        Dim wn_qtde As Integer = 0
        Dim i As Integer
        With DsCompra.grade_loja.Rows(0)
            If IsDBNull(.Item("letra")) Then
                mensagem("Atenção!", "Informe a letra da grade para a primeira loja.")
            Else
                If Trim(.Item("letra")) = "" Then
                    mensagem("Atenção!", "Informe a letra da grade para a primeira loja.")
                Else
                    'Pegar a letra
                    wc_letra = Trim(.Item("letra"))
                    'Replicar para as outras Lojas
                    For i = 0 To DsCompra.grade_loja.Rows.Count - 1
                        With DsCompra.grade_loja.Rows(i)
                            .Item("letra") = wc_letra
                            wn_qtde = Trim(.Item("qtde"))
                            If wn_qtde = 0 Then
                                .Item("total") = 0
                            Else
                                .Item("total") = calcular_total(i, wc_letra, wn_qtde)
                            End If
                        End With
                    Next
                    DsCompra.grade_loja.AcceptChanges()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shows the number of selected colors times the GridView1 summary of the total column; 3
    ''' colors with a summary of 24 show 72. If reading the summary throws, the exception is
    ''' swallowed and the count stays 0, so the label shows 0. Always returns True.
    ''' </summary>
    Function mostrar_total_final() As Boolean
        Dim w, wn_qtde, t_cor As Integer
        '-----------------------------
        t_cor = 0
        wn_qtde = 0
        For w = 0 To tbModelo_cor_aux.Rows.Count - 1
            With tbModelo_cor_aux.Rows(w)
                If .Item("ok") = True Then
                    t_cor = t_cor + 1
                End If
            End With
        Next
        Try
            wn_qtde = GridView1.Columns("total").SummaryItem.SummaryValue
        Catch ex As Exception

        End Try
        '-------------------------
        lblQtdTotal.Text = Format(t_cor * wn_qtde, "n0")
        '-------------------------
        Return True
    End Function

    ''' <summary>
    ''' Opens frmInformarMarkup as a modal dialog only when a positive cost exists, after storing
    ''' this form's name in wc_nomeform.
    ''' </summary>
    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        If calcCusto.Value <= 0 Then
            mensagem("Atenção!", "Informe o Preço de Custo.")
            Exit Sub
        End If
        wc_nomeform = Me.Name
        frmInformarMarkup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens frmInformarDesconto as a modal dialog only when a positive gross price exists, after
    ''' storing this form's name in wc_nomeform.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        If calcBruto.Value <= 0 Then
            mensagem("Atenção!", "Informe o Preço Bruto.")
            Exit Sub
        End If
        wc_nomeform = Me.Name
        frmInformarDesconto.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the custom "X" grade to every store. It requires the tamanhos quantities to add up
    ''' to something non-zero. Each store's total is its multiplier times that sum, so sizes 1 and 2
    ''' at multiplier 3 give 9. AcceptChanges then commits the rows.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim qtd As Integer = 0
        For w = 0 To DsCompra.tamanhos.Rows.Count - 1
            qtd += DsCompra.tamanhos.Rows(w)("qtdgrade")
        Next
        If qtd = 0 Then
            mensagem("Atenção!", "Informe as quantidades para replicar esta grade.")
            Exit Sub
        End If
        If DsCompra.grade_loja.Rows.Count = 0 Then Exit Sub
        Dim wc_letra As String = "X"
        Dim wn_qtde As Integer = 0
        For w = 0 To DsCompra.grade_loja.Rows.Count - 1
            With DsCompra.grade_loja.Rows(w)
                .Item("letra") = wc_letra
                wn_qtde = Trim(.Item("qtde"))
                If wn_qtde = 0 Then
                    .Item("total") = 0
                Else
                    .Item("total") = calcular_total(w, wc_letra, wn_qtde)
                End If
            End With
        Next
        DsCompra.grade_loja.AcceptChanges()
    End Sub
End Class
