''' <summary>
''' Edits the item list of one defect record, identified by stDefeito.codigo. On load,
''' carregar_itens fetches that record's items, its header with quantity and cost totals, the
''' record's departure store and the status list, either through WebServiceLocal or through a SOAP
''' client depending on wc_tipoacesso. Each fetched table is bound to a grid or lookup. The user
''' then adds products by barcode or by codproprio and removes pending items. Saving sends the item
''' list to frmDefeitoIncluir_Efetivar and writes the returned status back into the row selected on
''' frmDefeitos. The shared stDefeito, stOrigemDestino and stModelo structures carry the mode, the
''' record key and the confirmation flags between this form and its callers.
''' </summary>
Public Class frmDefeitoIncluir
  ''' <summary>
  ''' Item rows shown in the grid; it starts as the server result and is then edited locally by
  ''' scans and deletions until it is sent on save.
  ''' </summary>
  Public tbdefeito_incluir As New DataTable
  ''' <summary>
  ''' Header of the record, one grouped row that includes the summed quantity and cost; only row 0
  ''' is read.
  ''' </summary>
  Dim tbDefeito As New DataTable
  Dim tbLoja As New DataTable
  Dim tbStatus As New DataTable

  ''' <summary>
  ''' Class-style bit ORed into the window class so the form has no working close box, leaving the
  ''' navigation links as the only way out.
  ''' </summary>
  Const CP_NOCLOSE_BUTTON = 512
  Protected Overrides ReadOnly Property CreateParams() As CreateParams
    Get
      Dim myCp As CreateParams = MyBase.CreateParams
      myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
      Return myCp
    End Get
  End Property

  ''' <summary>
  ''' Sets the form up for the mode in stDefeito.operacao. "A" edits the record with save, delete
  ''' and cancel, and "P" views and prints it with only a close link. Any other value leaves the
  ''' designer defaults. Data is loaded only after that choice.
  ''' </summary>
  Private Sub frmDefeitoIncluir_Load(sender As Object, e As EventArgs) Handles Me.Load
    Select Case stDefeito.operacao
      Case "A"
        fraCodigo.Visible = True
        navSalvar.Visible = True
        navExcluir.Visible = True
        navImprimir.Visible = False
        navCancelar.Caption = "Cancelar"
      Case "P"
        fraCodigo.Visible = False
        navSalvar.Visible = False
        navExcluir.Visible = False
        navImprimir.Visible = True
        navCancelar.Caption = "Fechar"
    End Select

    ' On a failed load the form is disposed and the labels below are never filled.
    If Not carregar_itens() Then
      Dispose()
      Exit Sub
    Else
      ' origem_descr was just set from the store row inside carregar_itens, so this must run after
      ' that call.
      LabelControl1.Text = stOrigemDestino.origem_descr
      LabelControl3.Text = stDefeito.codigo
      TextEdit1.Text = ""
      TextEdit2.Text = ""
    End If

  End Sub

  ''' <summary>
  ''' Builds two query descriptions with the tabelas_SELECT_* helpers, one for the item lines and
  ''' one for the header, and runs both along with the store and status lookups. It returns True
  ''' only when all four tables come back non-empty and are bound. On False, an error has already
  ''' been shown to the user.
  ''' </summary>
  Public Function carregar_itens()
    '******* carregar detalhes do Defeito *******
    Dim tb_tabelas As New DataTable("tabelas")
    Dim tb_campos As New DataTable("campos")
    Dim tb_join As New DataTable("join")
    Dim tb_where As New DataTable("where")
    Dim tb_order As New DataTable("order")
    Dim tb_group As New DataTable("group")
    tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

    ' Item query: each defeito_item joined through produto and modelo_cor to modelo, tamanho and
    ' marca, so the grid gets descriptions, colour and cost in one row. The inner joins drop any
    ' item whose product chain is incomplete.
    tabelas_SELECT_inserirtabela(tb_tabelas, "defeito_item", "defeito_item", 0)

    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "defeito_item.cod_status")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "defeito_item.codigo as codigoitemdefeito")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "produto.codbarras")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "modelo.descricao as descricao_modelo")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "modelo.codigo as codigo_modelo")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "modelo_cor.cor_aux")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "tamanho.descricao as descricao_tamanho")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "produto.codigo as cod_produto")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "qtde")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "marca.descricao as descricao_marca")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "modelo.ncm,modelo.cod_unidade,modelo.cod_categoria")
    tabelas_SELECT_inserircampos(tb_campos, "defeito_item", "modelo_cor.precocusto")

    tabelas_SELECT_inserirjoin(tb_join, "defeito_item", "inner join produto on defeito_item.cod_produto=produto.codigo")
    tabelas_SELECT_inserirjoin(tb_join, "defeito_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
    tabelas_SELECT_inserirjoin(tb_join, "defeito_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
    tabelas_SELECT_inserirjoin(tb_join, "defeito_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
    tabelas_SELECT_inserirjoin(tb_join, "defeito_item", "inner join marca on modelo.cod_marca=marca.codigo")

    ' Filters to the current record; stDefeito.codigo is passed as the Int argument, and the
    ' string argument stays empty.
    tabelas_SELECT_inserirwhere(tb_where, "defeito_item", "defeito_item.cod_defeito", "Int", stDefeito.codigo, Today, "", 0, 0, "=")

    ' Sorted by model description and then colour, which is also the order in which loaded rows
    ' sit in tbdefeito_incluir.
    tabelas_SELECT_inserirorder(tb_order, "defeito_item", "descricao_modelo")
    tabelas_SELECT_inserirorder(tb_order, "defeito_item", "cor_aux")

    '******* carregar cabecalho do Defeito *******
    Dim tb_tabelas1 As New DataTable("tabelas")
    Dim tb_campos1 As New DataTable("campos")
    Dim tb_join1 As New DataTable("join")
    Dim tb_where1 As New DataTable("where")
    Dim tb_order1 As New DataTable("order")
    Dim tb_group1 As New DataTable("group")
    tabelas_SELECT_criar(tb_tabelas1, tb_campos1, tb_join1, tb_where1, tb_order1, tb_group1)

    ' Header query: sums quantity and quantity times unit cost across the record's items. For
    ' example, items of 2 at 10.00 and 3 at 5.00 give qtdetotal 5 and custototal 35.00.
    tabelas_SELECT_inserirtabela(tb_tabelas1, "defeito", "defeito", 0)

    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "sum(defeito_item.qtde) as qtdetotal")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "sum(defeito_item.qtde * modelo_cor.precocusto) as custototal")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.codigo")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.dtemissao")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.dtsaida")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.usuario_emissao")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.usuario_saida")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_lojasaida")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_status")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_origem")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.analisecliente")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.codcliente")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_statusanalise")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_statuspagamento")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_statuscontato")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.motivo")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.valorcredito")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "defeito.cod_lojauso")
    tabelas_SELECT_inserircampos(tb_campos1, "defeito", "clientes.nome as nomecliente")

    ' The inner join to defeito_item means a record with no items returns no header row at all;
    ' the left join keeps the header when codcliente matches no client.
    tabelas_SELECT_inserirjoin(tb_join1, "defeito", "inner join defeito_item on defeito.codigo=defeito_item.cod_defeito")
    tabelas_SELECT_inserirjoin(tb_join1, "defeito", "inner join produto on defeito_item.cod_produto=produto.codigo")
    tabelas_SELECT_inserirjoin(tb_join1, "defeito", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
    tabelas_SELECT_inserirjoin(tb_join1, "defeito", "left join clientes on defeito.codcliente=clientes.codigo")

    tabelas_SELECT_inserirwhere(tb_where1, "defeito", "defeito.codigo", "Int", stDefeito.codigo, Today, "", 0, 0, "=")

    tabelas_SELECT_inserirorder(tb_order1, "defeito", "defeito.codigo")

    ' Every non-aggregated column selected above must also appear here for the grouped SELECT to
    ' be valid, so adding a header field means adding it in both lists.
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.codigo")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.dtemissao")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.dtsaida")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.usuario_emissao")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.usuario_saida")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_lojasaida")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_status")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_origem")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.analisecliente")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.codcliente")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_statusanalise")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_statuspagamento")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_statuscontato")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.motivo")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.valorcredito")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "defeito.cod_lojauso")
    tabelas_SELECT_inserirgroup(tb_group1, "defeito", "clientes.nome")

    tbdefeito_incluir.Rows.Clear()
    tbDefeito.Rows.Clear()
    tbLoja.Rows.Clear()

    Try
      exibir_aguardando()

      ' "D" routes calls through WebServiceLocal; any other value builds a SOAP client with
      ' criar_obj_web(0). Both branches issue the same four requests.
      If wc_tipoacesso = "D" Then
        tbdefeito_incluir = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
        tbDefeito = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)

        ' The store lookup takes cod_lojasaida from header row 0. If the header came back with no
        ' rows, this indexing throws and the Catch below reports it.
        tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "codigo,fantasia,siglaloja",
                                                                    "", "", "codigo", tbDefeito.Rows(0)("cod_lojasaida"))

        tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
      Else
        Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        WebService = criar_obj_web(0)
        tbdefeito_incluir = WebService.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
        tbDefeito = WebService.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)

        tbLoja = WebService.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "codigo,fantasia,siglaloja", "", "", "codigo",
                                                               tbDefeito.Rows(0)("cod_lojasaida"))

        tbStatus = WebService.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
      End If
      fechar_aguardando()

      ' A load counts as failed if any of the four tables is judged empty by tb_Vazia, even when
      ' the others loaded.
      If tb_Vazia(tbdefeito_incluir) Or tb_Vazia(tbDefeito) Or tb_Vazia(tbLoja) Or tb_Vazia(tbStatus) Then
        erro_comum("Não foi possível carregar tabelas do Servidor.")
        Return False
      End If

      DefeitoincluirBindingSource.DataSource = tbdefeito_incluir
      defeitoBindingSource1.DataSource = tbDefeito
      lojaBindingSource2.DataSource = tbLoja
      DefeitostatusBindingSource.DataSource = tbStatus

      ' The departure store becomes the origin shown on the form and in the print title.
      With tbLoja.Rows(0)
        stOrigemDestino.origem_descr = .Item("fantasia")
        stOrigemDestino.origem = .Item("codigo")
      End With

      Return True
    Catch ex As Exception
      fechar_aguardando()
      erro_comum(ex.Message)
      Return False
    End Try
  End Function

  ''' <summary>
  ''' Barcode box. Whatever so_numeros_dev returns decides whether the keystroke is suppressed.
  ''' Enter submits the trimmed text, and an empty box is ignored.
  ''' </summary>
  Private Sub TextEdit1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextEdit1.KeyPress
    e.Handled = so_numeros_dev(e, TextEdit1)
    If e.KeyChar = Convert.ToChar(Keys.Return) Then
      TextEdit1.Text = Trim(TextEdit1.Text)
      If TextEdit1.Text = "" Then
        Exit Sub
      End If

      ' Val keeps only the leading numeric part, and strzeron with width 13 rebuilds the text
      ' before the lookup. The same rebuilt text is compared with the codbarras column in the
      ' duplicate check.
      TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
      incluir_produto_grid(TextEdit1.Text)

      TextEdit1.Text = ""
      TextEdit2.Text = ""
      TextEdit1.Focus()
    End If
  End Sub

  ''' <summary>
  ''' codproprio box. Its text is submitted as trimmed, without the numeric rebuild used for
  ''' barcodes.
  ''' </summary>
  Private Sub TextEdit2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextEdit2.KeyPress
    e.Handled = so_numeros_dev(e, TextEdit2)
    If e.KeyChar = Convert.ToChar(Keys.Return) Then
      TextEdit2.Text = Trim(TextEdit2.Text)
      If TextEdit2.Text = "" Then
        Exit Sub
      End If

      incluir_produto_grid_antigo(TextEdit2.Text)

      TextEdit2.Text = ""
      TextEdit2.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Button form of the two Enter handlers. When both boxes hold text, the barcode box wins and the
  ''' codproprio text is discarded.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs) Handles SimpleButton1.Click
    TextEdit1.Text = Trim(TextEdit1.Text)
    TextEdit2.Text = Trim(TextEdit2.Text)
    If TextEdit1.Text = "" And TextEdit2.Text = "" Then
      Exit Sub
    End If

    If TextEdit1.Text <> "" Then
      TextEdit1.Text = strzeron(Val(TextEdit1.Text), 13)
      incluir_produto_grid(TextEdit1.Text)

      TextEdit1.Text = ""
      TextEdit2.Text = ""
      TextEdit1.Focus()
    Else
      incluir_produto_grid_antigo(TextEdit2.Text)

      TextEdit2.Text = ""
      TextEdit2.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Adds one unit of a product found by barcode. It first scans the loaded rows for a matching
  ''' codbarras. A match only increments qtde, so scanning the same code three times gives one row
  ''' with qtde 3. Otherwise it queries the product and appends a new row with qtde 1. It returns
  ''' False when the server call fails or the product does not exist.
  ''' </summary>
  Function incluir_produto_grid(ByVal wc_codigoproduto As String) As Boolean
    Dim retorno As Boolean
    retorno = True

    Dim wn_indice As Integer = -1
    For k As Integer = 0 To tbdefeito_incluir.Rows.Count - 1
      With tbdefeito_incluir.Rows(k)
        If .Item("codbarras") = wc_codigoproduto Then
          wn_indice = k
          Exit For
        End If
      End With
    Next

    If wn_indice = -1 Then
      '*************  BUSCAR PRODUTO *************
      Dim tb_tabelas1 As New DataTable("tabelas")
      Dim tb_campos1 As New DataTable("campos")
      Dim tb_join1 As New DataTable("join")
      Dim tb_where1 As New DataTable("where")
      Dim tb_order1 As New DataTable("order")
      Dim tb_group1 As New DataTable("group")
      tabelas_SELECT_criar(tb_tabelas1, tb_campos1, tb_join1, tb_where1, tb_order1, tb_group1)

      tabelas_SELECT_inserirtabela(tb_tabelas1, "produto", "produto", 0)

      tabelas_SELECT_inserircampos(tb_campos1, "produto", "produto.codbarras")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo.descricao as modelo_descricao")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo_cor.cor_aux")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo_cor.precovenda")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "tamanho.descricao as tamanho_descricao")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "produto.codigo")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "marca.descricao as marca_descricao")

      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join marca on modelo.cod_marca=marca.codigo")

      ' The string argument carries the barcode here, and the Int argument is 0.
      tabelas_SELECT_inserirwhere(tb_where1, "produto", "produto.codbarras", "String", 0, Today, wc_codigoproduto, 0, 0, "=")

      Dim tb_pesquisa1 As New DataTable
      Try
        exibir_aguardando()

        If wc_tipoacesso = "D" Then
          tb_pesquisa1 = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)
        Else
          Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
          WebService = criar_obj_web(0)
          tb_pesquisa1 = WebService.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)
        End If
        fechar_aguardando()

        If tb_Vazia(tb_pesquisa1) Then
          erro_comum("Não foi possível carregar tabelas do Servidor.")
          Return False
        End If

        ' An empty result here means the barcode matched no product; failure to reach the server
        ' is handled just above.
        If tb_pesquisa1.Rows.Count = 0 Then
          mensagem("Atenção!", "Produto não cadastrado.")
          Return False
        End If

        ' Only the display and key columns are filled. codigoitemdefeito and the cost columns stay
        ' unset on new rows, and save sends only cod_produto, qtde and cod_status.
        tbdefeito_incluir.Rows.Add()
        With tbdefeito_incluir.Rows(tbdefeito_incluir.Rows.Count - 1)
          .Item("codbarras") = tb_pesquisa1.Rows(0).Item("codbarras")
          .Item("descricao_modelo") = tb_pesquisa1.Rows(0).Item("modelo_descricao")
          .Item("cor_aux") = tb_pesquisa1.Rows(0).Item("cor_aux")
          .Item("descricao_tamanho") = tb_pesquisa1.Rows(0).Item("tamanho_descricao")
          .Item("cod_produto") = tb_pesquisa1.Rows(0).Item("codigo")
          .Item("descricao_marca") = tb_pesquisa1.Rows(0).Item("marca_descricao")
          ' New rows always get status 3, which is one of the two statuses that navExcluir still
          ' allows to be deleted.
          .Item("cod_status") = 3
          .Item("qtde") = 1
        End With

        Return True
      Catch ex As Exception
        fechar_aguardando()
        erro_comum(ex.Message)
        Return False
      End Try
    Else
      With tbdefeito_incluir.Rows(wn_indice)
        .Item("qtde") = .Item("qtde") + 1
      End With
      Return True
    End If
  End Function

  ''' <summary>
  ''' Same flow as incluir_produto_grid, but the lookup is by produto.codproprio. The found
  ''' codproprio is stored in the codbarras column, so a second entry of the same codproprio is
  ''' caught by the duplicate scan and increments qtde.
  ''' </summary>
  Function incluir_produto_grid_antigo(ByVal wc_codigoproduto As String) As Boolean
    Dim retorno As Boolean
    retorno = True

    Dim wn_indice As Integer = -1
    For k As Integer = 0 To tbdefeito_incluir.Rows.Count - 1
      With tbdefeito_incluir.Rows(k)
        If .Item("codbarras") = wc_codigoproduto Then
          wn_indice = k
          Exit For
        End If
      End With
    Next

    If wn_indice = -1 Then
      '*************  BUSCAR PRODUTO *************
      Dim tb_tabelas1 As New DataTable("tabelas")
      Dim tb_campos1 As New DataTable("campos")
      Dim tb_join1 As New DataTable("join")
      Dim tb_where1 As New DataTable("where")
      Dim tb_order1 As New DataTable("order")
      Dim tb_group1 As New DataTable("group")
      tabelas_SELECT_criar(tb_tabelas1, tb_campos1, tb_join1, tb_where1, tb_order1, tb_group1)

      tabelas_SELECT_inserirtabela(tb_tabelas1, "produto", "produto", 0)

      tabelas_SELECT_inserircampos(tb_campos1, "produto", "produto.codproprio")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo.descricao as modelo_descricao")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo_cor.cor_aux")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "modelo_cor.precovenda")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "tamanho.descricao as tamanho_descricao")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "produto.codigo")
      tabelas_SELECT_inserircampos(tb_campos1, "produto", "marca.descricao as marca_descricao")

      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
      tabelas_SELECT_inserirjoin(tb_join1, "produto", "inner join marca on modelo.cod_marca=marca.codigo")

      tabelas_SELECT_inserirwhere(tb_where1, "produto", "produto.codproprio", "String", 0, Today, wc_codigoproduto, 0, 0, "=")

      Dim tb_pesquisa1 As New DataTable
      Try
        exibir_aguardando()

        If wc_tipoacesso = "D" Then
          tb_pesquisa1 = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)
        Else
          Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
          WebService = criar_obj_web(0)
          tb_pesquisa1 = WebService.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas1, tb_campos1, tb_where1, tb_join1, tb_order1, tb_group1)
        End If
        fechar_aguardando()

        If tb_Vazia(tb_pesquisa1) Then
          erro_comum("Não foi possível carregar tabelas do Servidor.")
          Return False
        End If

        If tb_pesquisa1.Rows.Count = 0 Then
          mensagem("Atenção!", "Produto não cadastrado.")
          Return False
        End If

        tbdefeito_incluir.Rows.Add()
        With tbdefeito_incluir.Rows(tbdefeito_incluir.Rows.Count - 1)
          ' codproprio goes into codbarras because the grid and the duplicate scan only know that
          ' column.
          .Item("codbarras") = tb_pesquisa1.Rows(0).Item("codproprio")
          .Item("descricao_modelo") = tb_pesquisa1.Rows(0).Item("modelo_descricao")
          .Item("cor_aux") = tb_pesquisa1.Rows(0).Item("cor_aux")
          .Item("descricao_tamanho") = tb_pesquisa1.Rows(0).Item("tamanho_descricao")
          .Item("cod_produto") = tb_pesquisa1.Rows(0).Item("codigo")
          .Item("descricao_marca") = tb_pesquisa1.Rows(0).Item("marca_descricao")
          .Item("cod_status") = 3
          .Item("qtde") = 1
        End With

        Return True
      Catch ex As Exception
        fechar_aguardando()
        erro_comum(ex.Message)
        Return False
      End Try
    Else
      With tbdefeito_incluir.Rows(wn_indice)
        .Item("qtde") = .Item("qtde") + 1
      End With
      Return True
    End If
  End Function

  ''' <summary>
  ''' Opens the model picker in select-only mode with no supplier filter. Only when a model is
  ''' confirmed does it open frmDefeito, tagged with this form's name as the caller.
  ''' </summary>
  Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
    With stModelo
      .confirma = False
      .botao_selecionar = True
      .so_botao_selecionar = True
      .cod_fornecedorfiltrar = 0
    End With
    frmModelos.ShowDialog()
    If stModelo.confirma Then
      stDefeito.formulario_chamada = Me.Name
      frmDefeito.ShowDialog()
    End If
  End Sub

  ''' <summary>
  ''' Save path. Pending grid edits are committed first, so a quantity typed into a cell counts in
  ''' the validation and is sent to the server. On success it sets stDefeito.confirma for the caller
  ''' and disposes the form.
  ''' </summary>
  Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
    DefeitoincluirBindingSource.EndEdit()

    If Not consiste_campos() Then
      Exit Sub
    End If

    If Not efetivar_defeito() Then
      Exit Sub
    End If

    stDefeito.confirma = True
    Me.Dispose()
  End Sub

  ''' <summary>
  ''' Removes the focused item after a confirmation. Only status 1 or 3 rows may go. The row index
  ''' from wn_linhadev is used directly on tbdefeito_incluir.
  ''' </summary>
  Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
    If Not linha_valida(GridView1) Then
      Exit Sub
    End If

    With tbdefeito_incluir.Rows(wn_linhadev(GridView1))
      If .Item("cod_status") <> 1 And .Item("cod_status") <> 3 Then
        mensagem("Atenção!", "Apenas Itens com Status PENDENTE ou ENVIADO podem ser excluídos.")
        Exit Sub
      End If

      If confirma("Excluir Linha", "Pode excluir produto: " & .Item("descricao_modelo") & " - " & .Item("cor_aux") & " - " & .Item("descricao_tamanho") & " ?") Then
        ' AcceptChanges right after Delete removes the row from the table. Without it, the row
        ' would remain in a Deleted state and efetivar_defeito would fail when it reads that row's
        ' columns.
        .Delete()
        tbdefeito_incluir.AcceptChanges()
      End If
    End With
  End Sub

  ''' <summary>
  ''' Prints the grid under a two-line title with the record number and the origin store.
  ''' </summary>
  Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
    Dim wc_titulo As String = "Controle de Defeitos nº " & stDefeito.codigo
    wc_titulo = wc_titulo & vbCrLf & "Origem: " & stOrigemDestino.origem_descr
    botao_imprimir(GridControl1, GridView1, wc_titulo, 0)
  End Sub

  ''' <summary>
  ''' View mode closes straight away. In edit mode, closing discards unsaved grid changes, so the
  ''' user is asked first.
  ''' </summary>
  Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
    If stDefeito.operacao = "P" Then
      Me.Dispose()
    Else
      If confirma("Cancelar", "Deseja cancelar o processo de envio ?") Then
        Me.Dispose()
      Else
        Exit Sub
      End If
    End If
  End Sub

  ''' <summary>
  ''' Copies each grid row's product, quantity and status into a new three-column Int32 table and
  ''' asks for confirmation. It then sends the table with the record code to
  ''' frmDefeitoIncluir_Efetivar. The result table's first row carries a vf success flag, a mensagem
  ''' and a codigo. It returns True only when the call succeeded and vf is true.
  ''' </summary>
  Function efetivar_defeito() As Boolean
    '********************** SALVAR DADOS **********************
    Dim tbItens As New DataTable("itens")
    Try
      tbItens.Columns.Add("cod_produto", GetType(System.Int32))
      tbItens.Columns.Add("qtde", GetType(System.Int32))
      tbItens.Columns.Add("cod_status", GetType(System.Int32))

      For k = 0 To tbdefeito_incluir.Rows.Count - 1
        With tbdefeito_incluir.Rows(k)
          tbItens.Rows.Add()

          ' tbItens.Rows(k) is the row just added, because exactly one row is added per iteration,
          ' so both tables stay index-aligned.
          tbItens.Rows(k)("cod_produto") = .Item("cod_produto")
          tbItens.Rows(k)("qtde") = .Item("qtde")
          tbItens.Rows(k)("cod_status") = .Item("cod_status")
        End With
      Next

    Catch ex As Exception
      erro_comum(ex.Message)
      Return False
    End Try

    '*************  CONFIRMAÇÃO  ***************************
    If Not confirma("Confirmar", "Pode salvar o(s) envio(s) ?") Then
      Return False
    End If

    '********************** Classificação **********************
    Dim b_gravado_local As Boolean = True
    Dim tb_retorno_efetivar As New DataTable

    Dim wngrid As Integer = GridView1.Columns.Item("qtde").SummaryItem.SummaryValue

    If wc_tipoacesso = "D" Then
      Try
        exibir_aguardando()
        tb_retorno_efetivar = WebServiceLocal.frmDefeitoIncluir_Efetivar(wn_wregcliente, stDefeito.codigo, tbItens)
      Catch ex As Exception
        b_gravado_local = False
      Finally
        fechar_aguardando()
      End Try
    Else
      Try
        exibir_aguardando()
        Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        WebService = criar_obj_web(0)
        tb_retorno_efetivar = WebService.frmDefeitoIncluir_Efetivar(wn_wregcliente, stDefeito.codigo, tbItens)
      Catch ex As Exception
        b_gravado_local = False
      Finally
        fechar_aguardando()
      End Try
    End If

    If Not b_gravado_local Then
      mensagem("Atenção!", "Não foi possível conectar Servidor.")
      Return False
    End If

    ' A reachable server can still refuse the save; its mensagem is shown as the error.
    If tb_retorno_efetivar.Rows(0)("vf") = False Then
      erro_comum(tb_retorno_efetivar.Rows(0)("mensagem"))
      Return False
    End If

    ' The returned codigo becomes the status of the row currently selected on frmDefeitos, so that
    ' form must still have this record selected when save runs.
    With frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))
      .Item("cod_status") = tb_retorno_efetivar.Rows(0)("codigo")
    End With

    Return True
  End Function

  ''' <summary>
  ''' Blocks saving when the quantity column's grid summary is zero. For example, deleting every
  ''' item leaves a sum of 0 and shows the message.
  ''' </summary>
  Function consiste_campos() As Boolean
    If GridView1.Columns.Item("qtde").SummaryItem.SummaryValue = 0 Then
      mensagem("Atenção!", "Informe a quantidade a ser enviada.")
      Return False
    End If

    Return True
  End Function

  Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

  End Sub
End Class
