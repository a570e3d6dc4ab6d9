' Lists purchase orders and launches the dialogs that create, edit, copy, adjust, print or inspect
' them. On load, carrega_dataset fills the lookup tables either through WebServiceLocal or through
' a SOAP client, depending on wc_tipoacesso, and binds them to the form's binding sources. Each
' ribbon command reads the focused grid row of tbPedcompra_consulta into the shared stPedido,
' stFornecedor or stRecebimento structures before opening a modal form, since those structures are
' the only channel between the forms. When the dialog leaves stPedido.confirma set, the list is
' refreshed through carrega_pedido_opcoes using the codigo the dialog left behind.
Partial Public Class frmPedidos
  Inherits DevExpress.XtraEditors.XtraForm


  ''' <summary>
  ''' The filter defaults below are only applied once every lookup table has loaded; if
  ''' carrega_dataset fails, the form disposes itself instead of opening half-filled.
  ''' </summary>
  Private Sub frmPedidos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    carregar_layout_grid(GridView1, Me.Name)

    If carrega_dataset() Then

      txtPedido.Text = ""

      radioFornecedor.EditValue = 2
      fraFornecedor.CustomHeaderButtons.Item(0).Properties.Visible = False
      lblFornecedor.Visible = False

      optReferencia.EditValue = 2
      fraModelo.CustomHeaderButtons.Item(0).Properties.Visible = False
      lblReferencia.Visible = False

      optData.EditValue = 1
      fraPeriodo.Text = "Período de Entrega"
      radioComSemData.EditValue = 1
      dtEmissao1.Enabled = True
      dtEmissao2.Enabled = True
      ' The range is built in two steps: start at primeiro_dia of today, then move back two
      ' months, and end at ultimo_dia of today, so the default window spans the current month plus
      ' the two before it.
      dtEmissao1.DateTime = primeiro_dia(Today)
      dtEmissao1.DateTime = dtEmissao1.DateTime.AddMonths(-2)
      dtEmissao2.DateTime = ultimo_dia(Today)
      fraPeriodo.CustomHeaderButtons.Item(0).Properties.Visible = True

      optLoja.EditValue = 2
      cmbLoja.Enabled = False
      ' Reading Rows(0) here depends on carrega_dataset having returned True, which requires
      ' tb_Vazia to be false for tbLoja.
      cmbLoja.EditValue = tbLoja.Rows(0)("codigo")

      ' In select-only mode the form acts as a picker: only cmdSelecionarPedido is shown and the
      ' editing commands and ribbon groups are hidden. Otherwise the full command set is shown and
      ' liberar_bloquear_botoes_ribbon adjusts the ribbon.
      If stPedido.somenteselecionar Then
        cmdSelecionarPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cmdNovoPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cmdEditarPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cmdHistorico.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cmdSalvarCopia.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cmdAjustesGerais.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ribG1.Visible = False
        ribG2.Visible = False
        navLayout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      Else
        cmdSelecionarPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        cmdNovoPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cmdEditarPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cmdHistorico.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cmdSalvarCopia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cmdAjustesGerais.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ribG1.Visible = True
        ribG2.Visible = True
        navLayout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        liberar_bloquear_botoes_ribbon(RibbonControl1)

      End If

      ' Clears the last-used model, brand and description values held in stPedido every time this
      ' form loads.
      stPedido.ultimomodelousado = 0
      stPedido.ultimomarcausado = 0
      stPedido.ultimodescrmodelousado = ""
      stPedido.ultimodescrgenerousado = ""
      stPedido.ultimomodelousado = 0

    Else
      ' Disposing during Load closes the form when the lookup tables could not be obtained;
      ' carrega_dataset has already shown the error.
      Me.Dispose()
    End If

  End Sub
  Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick

    ' The current range is copied into stPegaData so the date dialog opens with it, and confirma
    ' is reset so a cancelled dialog leaves both pickers unchanged.
    stPegaData.inicio = dtEmissao1.DateTime
    stPegaData.final = dtEmissao2.DateTime
    stPegaData.confirma = False

    ' Disposing the default instance first makes the next access create a fresh
    ' frmPegaDataCompleta, so it reinitialises from stPegaData instead of reusing earlier state.
    frmPegaDataCompleta.Dispose()
    frmPegaDataCompleta.ShowDialog()

    If stPegaData.confirma Then
      dtEmissao1.DateTime = stPegaData.inicio
      dtEmissao2.DateTime = stPegaData.final
    End If

  End Sub
  ''' <summary>
  ''' Returns True only when all six lookup tables come back non-empty according to tb_Vazia; any
  ''' exception or empty table shows an error and returns False. tbPedcompra_consulta is only
  ''' cleared and bound here, not loaded, so the grid starts empty.
  ''' </summary>
  Public Function carrega_dataset() As Boolean

    tbUsuario.Rows.Clear()
    tbFormapagto.Rows.Clear()
    tbPedcompra_status.Rows.Clear()
    tbPedcompra_statusrecebe.Rows.Clear()
    tbPedcompra_consulta.Rows.Clear()
    tbComprador.Rows.Clear()
    tbLoja.Rows.Clear()

    Try

      exibir_aguardando()

      If wc_tipoacesso = "D" Then
        tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
        tbFormapagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
        tbPedcompra_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_status", "codigo")
        tbPedcompra_statusrecebe = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_statusrecebe", "codigo")
        tbComprador = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
        tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
      Else
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ' The client actually used is the one returned by criar_obj_web(0), which replaces the
        ' instance created on the previous line.
        ws = criar_obj_web(0)
        tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
        tbFormapagto = ws.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
        tbPedcompra_status = ws.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_status", "codigo")
        tbPedcompra_statusrecebe = ws.carrega_cadastro_padrao(wn_wregcliente, "pedcompra_statusrecebe", "codigo")
        tbComprador = ws.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
        tbLoja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
      End If

      ' The wait indicator is closed before the emptiness check so the error message is not hidden
      ' behind it; the Catch branch closes it too, for failures thrown before this point.
      fechar_aguardando()

      If tb_Vazia(tbUsuario) Or tb_Vazia(tbFormapagto) Or tb_Vazia(tbPedcompra_status) Or tb_Vazia(tbPedcompra_statusrecebe) Or tb_Vazia(tbComprador) Or tb_Vazia(tbLoja) Then
        erro_comum("Não foi possível carregar tabelas do Servidor.")
        Return False
      End If

      UsuarioBindingSource.DataSource = tbUsuario
      FormapagtoBindingSource.DataSource = tbFormapagto
      PedcomprastatusBindingSource.DataSource = tbPedcompra_status
      PedcomprastatusrecebeBindingSource.DataSource = tbPedcompra_statusrecebe
      PedcompraconsultaBindingSource.DataSource = tbPedcompra_consulta
      CompradorBindingSource.DataSource = tbComprador
      LojaBindingSource.DataSource = tbLoja

      Return True

    Catch ex As Exception
      fechar_aguardando()
      erro_comum(ex.Message)
      Return False
    End Try

  End Function
  Private Sub cmdSelecionarPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSelecionarPedido.ItemClick

    ' Writes the focused row's key fields into stPedido, sets confirma so the caller knows a
    ' choice was made, then closes this picker.
    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigopedido")
    stPedido.dtemissao = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("dtemissao")
    stPedido.vltotal = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("vltotal")
    stPedido.cod_fornecedor = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("cod_fornecedor")
    stPedido.confirma = True

    Me.Dispose()

  End Sub
  ''' <summary>
  ''' New orders go through two modal steps: a supplier picker configured through the stFornecedor
  ''' flags, then the order form. Cancelling the supplier step ends here without opening the order
  ''' form. stPedido.codigo is zeroed, unlike the edit path, which passes the selected row's codigo.
  ''' </summary>
  Private Sub cmdNovoPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovoPedido.ItemClick

    stPedido.codigo = 0
    stPedido.confirma = False

    stFornecedor.codigo = 0
    stFornecedor.confirma = False
    stFornecedor.mostrarelecionar = True
    stFornecedor.pedidocompra = True
    stFornecedor.mostrartodos = False
    stFornecedor.somenteselecionar = False
    stFornecedor.permitirindefinido = False
    stFornecedor.leituraXML = False
    stFornecedor.nomeform = Me.Name

    frmFornecedor.ShowDialog()
    If Not stFornecedor.confirma Then Exit Sub

    stPedido.somentevisualizar = False
    stPedido.baseloja = False

    frmPedidoCompra.ShowDialog()
    If stPedido.confirma Then
      ' The refresh uses whatever codigo the order form left in stPedido when it confirmed.
      carrega_pedido_opcoes(1, stPedido.codigo, "")
    End If

  End Sub
  ''' <summary>
  ''' Opens the same order form as cmdNovoPedido, but with the selected row's codigo, and passes the
  ''' supplier's fantasia for display. The grid reloads only when the form confirms.
  ''' </summary>
  Private Sub cmdEditarPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarPedido.ItemClick
    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.confirma = False

    stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("fantasia")

    stPedido.somentevisualizar = False
    stPedido.baseloja = False

    frmPedidoCompra.ShowDialog()
    If stPedido.confirma Then
      carrega_pedido_opcoes(1, stPedido.codigo, "")
    End If

  End Sub
  Private Sub cmdHistorico_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistorico.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigopedido")

    stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("fantasia")

    ' botoes_correcao is set before the history dialog opens; this is the flag
    ' frmHistoricoRecebimento is handed in stRecebimento.
    stRecebimento.botoes_correcao = True

    frmHistoricoRecebimento.ShowDialog()

  End Sub
  ''' <summary>
  ''' confirma is reset before frmCopiaPedido opens so that only a confirmed copy triggers the
  ''' reload, using the codigo the copy dialog leaves in stPedido.
  ''' </summary>
  Private Sub cmdSalvarCopia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarCopia.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigopedido")
    stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("fantasia")

    stPedido.confirma = False

    frmCopiaPedido.ShowDialog()
    If stPedido.confirma Then
      carrega_pedido_opcoes(1, stPedido.codigo, "")
    End If

  End Sub
  Private Sub cmdAjustesGerais_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAjustesGerais.ItemClick
    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigopedido")
    stPedido.confirma = False

    stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("fantasia")

    frmPedidoCompraAjustes.ShowDialog()
    If stPedido.confirma Then
      carrega_pedido_opcoes(1, stPedido.codigo, "")
    End If

  End Sub
  Private Sub cmdImprimirPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirPedido.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub
    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    frmImprimirPedido.ShowDialog()

  End Sub
  Private Sub cmdImprimirPedidoFotos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirPedidoFotos.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub
    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")

    ' Both checks must pass before the photo report opens: the digital folder names must be
    ' verified, and stDigital.pasta_fotos must be non-empty. Otherwise the user is told where to
    ' configure it.
    If Not verifica_nomes_pastas_digitais() Then
      erro_comum("Não foi possível verificar a configuração da Pasta Digital")
      Exit Sub
    End If

    If stDigital.pasta_fotos = "" Then
      mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
      Exit Sub
    End If

    frmImprimirPedidoFoto.ShowDialog()

  End Sub
  Private Sub cmdImprimirListagem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirListagem.ItemClick
    botao_imprimir(GridControl1, GridView1, "Listagem de Pedidos", True)
  End Sub
  Private Sub cmdProdutosEtiquetas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProdutosEtiquetas.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub

    stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigo")
    stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("codigopedido")
    stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("fantasia")

    frmListagemPedidoFornecedor.ShowDialog()

  End Sub
  ''' <summary>
  ''' Opens supplier maintenance for the selected order's cod_fornecedor with operacao "A" and the
  ''' save button shown. The order list is not reloaded afterwards.
  ''' </summary>
  Private Sub cmdFornecedor_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFornecedor.ItemClick

    If Not linha_valida(GridView1) Then Exit Sub

    stFornecedor.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1))("cod_fornecedor")
    stFornecedor.operacao = "A"
    stFornecedor.confirma = False
    stFornecedor.mostrarbotaosalvar = True

    frmFornecedorManutencao.ShowDialog()

  End Sub
  ''' <summary>
  ''' Sends the codigo of every listed order, not just the focused one, to
  ''' dsCompra_Atualizar_Valor_Recebido, then merges the returned received and to-receive amounts
  ''' back into tbPedcompra_consulta. With no rows there is nothing to send, so it returns at once.
  ''' </summary>
  Private Sub cmdAtualizarValorRecebido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarValorRecebido.ItemClick

    If tbPedcompra_consulta.Rows.Count = 0 Then Exit Sub

    Dim tbpedidos As DataTable = New DataTable("listapedidos")
    Dim tp_resposta As DataTable = New DataTable,
        ln As Integer

    tbpedidos.Columns.Add("cod_pedcompra", GetType(Integer))

    For ln = 0 To tbPedcompra_consulta.Rows.Count - 1
      With tbPedcompra_consulta.Rows(ln)
        tbpedidos.Rows.Add()
        ' Rows(ln) addresses the row just added, because exactly one row is appended per
        ' iteration, keeping both tables index-aligned.
        tbpedidos.Rows(ln)("cod_pedcompra") = .Item("codigo")
      End With
    Next
    tbpedidos.AcceptChanges()

    Try

      exibir_aguardando()

      If wc_tipoacesso = "D" Then
        tp_resposta = WebServiceLocal.dsCompra_Atualizar_Valor_Recebido(wn_wregcliente, tbpedidos)
      Else
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ws = criar_obj_web(0)
        tp_resposta = ws.dsCompra_Atualizar_Valor_Recebido(wn_wregcliente, tbpedidos)
      End If

      ' A response table with no columns is treated as a failed call; an empty table that still
      ' has columns is accepted and simply zeroes every received amount.
      If tp_resposta.Columns.Count = 0 Then
        fechar_aguardando()
        erro_comum("Não foi possível processar consulta.")
        Exit Sub
      End If

      'Limpar campos valor recebido

      For ln = 0 To tbPedcompra_consulta.Rows.Count - 1
        ' Only valorrecebidoitem is reset. An order absent from the response keeps its previous
        ' valorreceberitem. For example, with orders 10, 11 and 12 listed and response rows only
        ' for 10 and 12, order 11 ends with valorrecebidoitem 0 and its old valorreceberitem.
        With tbPedcompra_consulta.Rows(ln)
          .Item("valorrecebidoitem") = 0
        End With
      Next

      'Preencher campos valor recebido

      For ln = 0 To tp_resposta.Rows.Count - 1
        With tp_resposta.Rows(ln)

          ' Linear search per response row, stopping at the first listed order whose codigo equals
          ' cod_pedcompra, so the cost grows with response rows times listed orders.
          For lp As Integer = 0 To tbPedcompra_consulta.Rows.Count - 1
            If .Item("cod_pedcompra") = tbPedcompra_consulta.Rows(lp)("codigo") Then
              tbPedcompra_consulta.Rows(lp)("valorrecebidoitem") = .Item("valorrecebidoitem")
              tbPedcompra_consulta.Rows(lp)("valorreceberitem") = .Item("valorreceberitem")
              Exit For
            End If
          Next

        End With
      Next

      ' Accepting the changes leaves the updated amounts marked as unchanged, so they are not
      ' treated as pending edits of the consulta table.
      tbPedcompra_consulta.AcceptChanges()

      fechar_aguardando()

    Catch ex As Exception
      ' Any exception during the call or the merge closes the wait indicator and shows the
      ' message; rows already updated before the failure keep their new values.
      fechar_aguardando()
      erro_comum(ex.Message)
    End Try


  End Sub

End Class
