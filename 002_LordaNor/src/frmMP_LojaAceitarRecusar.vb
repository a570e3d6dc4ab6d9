''' <summary>
''' Shows the items of one marketplace order with up to three photos each and lets the user accept
''' or refuse it, which changes the order's status on the server. On load, carrega_dataset builds
''' two SELECT descriptions, one for the order items and one for photo links keyed by cod_modelocor.
''' It runs them through the local service or the SOAP client, depending on wc_tipoacesso.
''' preencher_link_foto then copies the photo links into the item rows, and carregar_fotos shows
''' those of the selected row. The calling form is named in wc_nomeform, and both loading and
''' aceitar_recusar read that form's currently selected mp_pedido row, so its selection must stay
''' put while this form is open.
''' </summary>
Public Class frmMP_LojaAceitarRecusar
    ''' <summary>
    ''' Holds the server result; its mp_pedidoitem table is the grid's data source and receives the
    ''' photo links in place.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Photo rows with linkimg01 to linkimg03, matched to items only through cod_modelocor.
    ''' </summary>
    Dim tbFotos As New DataTable
    Private Sub frmMP_LojaAceitarRecusar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On any load failure the form is disposed before carregar_fotos can index rows of a
        ' missing or empty mp_pedidoitem table.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Loads photos for the initial row without waiting for a selection change.
        carregar_fotos()
        ' Callers from the refusal list get a view-only form, with the stock column and both
        ' action links hidden; the other two callers get the same setup as each other. Any other
        ' name matches no case and keeps the designer settings.
        Select Case wc_nomeform
            Case "frmMP_Pedidos"
                GridView2.Columns("estoqueloja").Visible = True
                navSelecionar.Visible = True
                navCancelar.Visible = True
            Case "frmMP_PedidosLoja"
                GridView2.Columns("estoqueloja").Visible = True
                navSelecionar.Visible = True
                navCancelar.Visible = True
            Case "frmMP_PedidosRecusa"
                GridView2.Columns("estoqueloja").Visible = False
                navSelecionar.Visible = False
                navCancelar.Visible = False
        End Select
    End Sub
    Public Function carrega_dataset() As Boolean
        ' Stays empty for frmMP_PedidosRecusa or any unmatched caller, which later swaps the stock
        ' join for a constant 0.
        Dim wc_filtroloja As String = ""
        Select Case wc_nomeform
            Case "frmMP_Pedidos"
                Dim ln As DataRow
                ' Takes cod_loja from the caller's selected order row; Trim stops surrounding
                ' spaces from counting as a store.
                ln = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
                wc_filtroloja = ln("cod_loja")
                wc_filtroloja = Trim(wc_filtroloja)
            Case "frmMP_PedidosLoja"
                Dim ln As DataRow
                ln = frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))
                wc_filtroloja = ln("cod_loja")
                wc_filtroloja = Trim(wc_filtroloja)
            Case "frmMP_PedidosRecusa"
        End Select
        ' Six tables together describe one SELECT (tables, fields, joins, where, order, group);
        ' tabelas_SELECT_criar is called on them before any insert helper adds entries.
        Dim ptabelas As New DataTable("tabelas") : Dim pcampos As New DataTable("campos") : Dim pjoin As New DataTable("join") : Dim pwhere As New DataTable("where") : Dim porder As New DataTable("order") : Dim pgroup As New DataTable("group")
        tabelas_SELECT_criar(ptabelas, pcampos, pjoin, pwhere, porder, pgroup)
        tabelas_SELECT_inserirtabela(ptabelas, "mp_pedidoitem", "mp_pedidoitem", 0)
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.cod_produto")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.cod_modelo")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.sku")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "grupo.descricao as descricao_grupo")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "genero.descricao as descricao_genero")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.cornet as descricao_cor")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.tamanhonet as descricao_tamanho")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.qtd")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "mp_pedidoitem.preco")
        ' A left join keeps items that have no stock row, and isnull turns their stock into 0.
        ' Without a store, a literal 0 still keeps an estoqueloja column for the grid to bind.
        If wc_filtroloja <> "" Then
            tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "isnull(estoque.qtde,0) as estoqueloja")
        Else
            tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "0 as estoqueloja")
        End If
        ' This is the key that preencher_link_foto compares against the photo rows.
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "produto.cod_modelocor as cod_modelocor")
        ' Empty varchar columns give each returned row writable link slots, which are filled on
        ' the client after loading.
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "cast('' as varchar) as link1")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "cast('' as varchar) as link2")
        tabelas_SELECT_inserircampos(pcampos, "mp_pedidoitem", "cast('' as varchar) as link3")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join produto on mp_pedidoitem.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join modelo on mp_pedidoitem.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        If wc_filtroloja <> "" Then
            ' The store code is passed through Val and CLng before being concatenated into the
            ' join text, so " 12" becomes 12 and non-numeric text becomes 0.
            tabelas_SELECT_inserirjoin(pjoin, "mp_pedidoitem", "left join estoque on (mp_pedidoitem.cod_produto=estoque.cod_produto and estoque.cod_loja=" & CLng(Val(wc_filtroloja)).ToString() & ")")
        End If
        ' Both queries use the same equality filter on stMarketPlace.codpedido, so items and
        ' photos come from the same order.
        tabelas_SELECT_inserirwhere(pwhere, "mp_pedidoitem", "mp_pedidoitem.cod_pedido", "Int", stMarketPlace.codpedido, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(porder, "mp_pedidoitem", "mp_pedidoitem.codigo")

        ' The second query joins the order items to produto and modelo_cor_fotos. It returns one
        ' flat table through select_tabelas_padrao_unica instead of a DataSet.
        Dim ptabelas2 As New DataTable("tabelas2") : Dim pcampos2 As New DataTable("campos2") : Dim pjoin2 As New DataTable("join2") : Dim pwhere2 As New DataTable("where2") : Dim porder2 As New DataTable("order2") : Dim pgroup2 As New DataTable("group2")
        tabelas_SELECT_criar(ptabelas2, pcampos2, pjoin2, pwhere2, porder2, pgroup2)
        tabelas_SELECT_inserirtabela(ptabelas2, "mp_pedidoitem", "mp_modelo_cor", 0)
        tabelas_SELECT_inserircampos(pcampos2, "mp_modelo_cor", "modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserircampos(pcampos2, "mp_modelo_cor", "modelo_cor_fotos.linkimg01")
        tabelas_SELECT_inserircampos(pcampos2, "mp_modelo_cor", "modelo_cor_fotos.linkimg02")
        tabelas_SELECT_inserircampos(pcampos2, "mp_modelo_cor", "modelo_cor_fotos.linkimg03")
        tabelas_SELECT_inserirjoin(pjoin2, "mp_modelo_cor", "inner join produto on mp_pedidoitem.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(pjoin2, "mp_modelo_cor", "inner join modelo_cor_fotos on produto.cod_modelocor=modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserirwhere(pwhere2, "mp_modelo_cor", "mp_pedidoitem.cod_pedido", "Int", stMarketPlace.codpedido, Today, "", 0, False, "=")
        Try
            exibir_aguardando()
            ' "D" calls WebServiceLocal directly, and any other value goes through the client
            ' returned by criar_obj_web(0); both paths send identical arguments.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, ptabelas, pcampos, pwhere, pjoin, porder, pgroup)
                tbFotos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, ptabelas2, pcampos2, pwhere2, pjoin2, porder2, pgroup2)
            Else
                Dim myws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myws = criar_obj_web(0)
                dsTabelas = myws.select_tabelas_padrao(wn_wregcliente, ptabelas, pcampos, pwhere, pjoin, porder, pgroup)
                tbFotos = myws.select_tabelas_padrao_unica(wn_wregcliente, ptabelas2, pcampos2, pwhere2, pjoin2, porder2, pgroup2)
            End If
            fechar_aguardando()
            ' Checks run in order. No tables is reported as a server failure, and no items aborts
            ' the load. Missing photos only warn, and loading continues with blank links.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If dsTabelas.Tables("mp_pedidoitem").Rows.Count = 0 Then
                erro_comum("Pedido não possui itens.")
                Return False
            End If
            If tb_Vazia(tbFotos) = True Then
                erro_comum("Não foi possível carregar fotos.")
            End If
            ' The rows are edited in place after binding, so the grid shows the links without
            ' rebinding.
            ProdutospedidoBindingSource.DataSource = dsTabelas.Tables("mp_pedidoitem")
            preencher_link_foto()
            Return True
        Catch ex As Exception
            ' Closed here too because the exception skipped the call inside the Try.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Compares every photo row with every item row; 2 photos and 3 items mean 6 comparisons. Each
    ''' item sharing a cod_modelocor receives that photo's three links. A later photo row with the
    ''' same key overwrites earlier values. Always returns True.
    ''' </summary>
    Public Function preencher_link_foto() As Boolean
        Dim i As Integer
        Dim t As Integer
        For i = 0 To tbFotos.Rows.Count - 1
            For t = 0 To dsTabelas.Tables("mp_pedidoitem").Rows.Count - 1
                With dsTabelas.Tables("mp_pedidoitem").Rows(t)
                    If .Item("cod_modelocor") = tbFotos.Rows(i).Item("cod_modelocor") Then
                        .Item("link1") = tbFotos.Rows(i).Item("linkimg01")
                        .Item("link2") = tbFotos.Rows(i).Item("linkimg02")
                        .Item("link3") = tbFotos.Rows(i).Item("linkimg03")
                    End If
                End With
            Next t
        Next i
        Return True
    End Function
    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        carregar_fotos()
    End Sub
    ''' <summary>
    ''' With exactly one item, row 0 is used. Otherwise the grid's row from wn_linhadev is used when
    ''' linha_valida accepts the grid, else row 0.
    ''' </summary>
    Public Function carregar_fotos() As Boolean
        Dim linha As Integer = 0
        If dsTabelas.Tables("mp_pedidoitem").Rows.Count = 1 Then
            linha = 0
        Else
            If linha_valida(GridView2) = False Then
                linha = 0
            Else
                linha = wn_linhadev(GridView2)
            End If
        End If
        With dsTabelas.Tables("mp_pedidoitem").Rows(linha)
            ' LoadAsync fetches the three images without blocking the form.
            PictureEdit1.LoadAsync(.Item("link1"))
            PictureEdit2.LoadAsync(.Item("link2"))
            PictureEdit3.LoadAsync(.Item("link3"))
        End With
        Return True
    End Function

    ''' <summary>
    ''' Accept passes 1. The form closes only on a True result, so a declined confirmation or a
    ''' server failure leaves it open.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If aceitar_recusar(1) = True Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Refuse passes 2 and closes under the same rule as accept.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If aceitar_recusar(2) = True Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Steps run in this order: for a refusal, optionally ask for a reason; map the current status
    ''' to the new one; read the store codes; confirm; call the server; update the caller's row;
    ''' optionally automate. Returns True only after the server reports success.
    ''' </summary>
    Public Function aceitar_recusar(wn_tipo As Integer) As Boolean
        Dim wn_codstatusatual As Integer = stMarketPlace.codstatusatual
        Dim wn_codstatusnovo As Integer = 0
        Dim wc_pergunta As String = ""
        Dim wc_motivorecusa As String = ""
        Dim wn_codlojadona As Integer
        Dim wn_codlojadestino As Integer
        Dim wn_codlojaacao As Integer
        ' The reason is asked for only when the first mp_parametros row of the caller has
        ' motivorecusa set. The shared field is cleared first, so an empty value after the dialog
        ' means no reason was given, which aborts.
        If wn_tipo = 2 Then
            Dim lgPergunta As Boolean = False
            Select Case wc_nomeform
                Case "frmMP_Pedidos"
                    lgPergunta = frmMP_Pedidos.dsTabelas.Tables("mp_parametros").Rows(0).Item("motivorecusa")
                Case "frmMP_PedidosLoja"
                    lgPergunta = frmMP_PedidosLoja.dsTabelas.Tables("mp_parametros").Rows(0).Item("motivorecusa")
            End Select
            stMarketPlace.motivorecusaatendimento = ""
            If lgPergunta = True Then
                frmMP_MotivoRecusaLoja.ShowDialog()
                If stMarketPlace.motivorecusaatendimento = "" Then Return False
                wc_motivorecusa = stMarketPlace.motivorecusaatendimento
            End If
        End If
        ' Status 4 becomes 6 on accept or 10 on refuse, and 5 becomes 7 or 11. Any other current
        ' status leaves the new status at 0 and the question empty.
        Select Case wn_codstatusatual
            Case 4
                If wn_tipo = 1 Then
                    wn_codstatusnovo = 6
                    wc_pergunta = "Aceita atendimento do pedido ?"
                Else
                    wn_codstatusnovo = 10
                    wc_pergunta = "Recusa atendimento do pedido ?"
                End If
            Case 5
                If wn_tipo = 1 Then
                    wn_codstatusnovo = 7
                    wc_pergunta = "Aceita transferência do(s) produto(s) ?"
                Else
                    wn_codstatusnovo = 11
                    wc_pergunta = "Recusa transferência do(s) produto(s) ?"
                End If
        End Select
        ' The donor, destination and action store codes come from the caller's selected row; for
        ' unmatched callers they stay 0.
        Select Case wc_nomeform
            Case "frmMP_Pedidos"
                Dim dr As DataRow
                dr = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
                wn_codlojadona = dr("cod_loja")
                wn_codlojadestino = dr("cod_lojadestino")
                wn_codlojaacao = dr("cod_lojaacao")
            Case "frmMP_PedidosLoja"
                Dim dr As DataRow
                dr = frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))
                wn_codlojadona = dr("cod_loja")
                wn_codlojadestino = dr("cod_lojadestino")
                wn_codlojaacao = dr("cod_lojaacao")
        End Select
        ' Nothing reaches the server until the user confirms.
        If confirma("Procedimento", wc_pergunta) = False Then Return False
        Dim lgRetorno As Boolean = True
        Dim dt As New DataTable
        ' Any exception only clears lgRetorno and is reported below as a connection failure;
        ' Finally closes the wait indicator on both outcomes.
        If wc_tipoacesso = "D" Then
            Try : exibir_aguardando()
                dt = WebServiceLocal.frmMP_PedidoMudaStatus(wn_wregcliente, stMarketPlace.codpedido, wn_codstatusatual, wn_codstatusnovo, stUsuario.codigo, wn_codlojadona, wc_motivorecusa, wn_codlojadestino, wn_codlojaacao)
            Catch ex As Exception
                lgRetorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try : exibir_aguardando()
                Dim myws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myws = criar_obj_web(0)
                dt = myws.frmMP_PedidoMudaStatus(wn_wregcliente, stMarketPlace.codpedido, wn_codstatusatual, wn_codstatusnovo, stUsuario.codigo, wn_codlojadona, wc_motivorecusa, wn_codlojadestino, wn_codlojaacao)
            Catch ex As Exception
                lgRetorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If lgRetorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server answers with a table whose first row carries the vf success flag and the
        ' mensagem text shown on failure.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If
        ' On success the caller's row gets the new cod_status locally, so its grid reflects the
        ' change without reloading. tipofatura stays "N" when no caller matches.
        Dim tipofatura As String = "N"
        Select Case wc_nomeform
            Case "frmMP_Pedidos"
                Dim dr As DataRow
                dr = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
                dr("cod_status") = wn_codstatusnovo
                tipofatura = dr("tipofatura")
            Case "frmMP_PedidosLoja"
                Dim dr As DataRow
                dr = frmMP_PedidosLoja.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_PedidosLoja.GridView1))
                dr("cod_status") = wn_codstatusnovo
                tipofatura = dr("tipofatura")
        End Select
        ' Automation runs only for status 6 and only when marketplaceavancado is set, passing the
        ' order code, False and the row's tipofatura.
        If wn_codstatusnovo = 6 Then
            If stMarketPlace.marketplaceavancado = True Then
                Call automatizar_pedidos_markeplace(stMarketPlace.codpedido, False, tipofatura)
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Closes without changing the order.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
