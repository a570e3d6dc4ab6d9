''' <summary>
''' Shows log records for a chosen date range in a grid and opens a detail dialog for the item each
''' record points to. On load, carrega_dataset fetches the log-type, user and store lookup tables,
''' then filtrar_periodo fetches the logs; if either fails, the form is disposed. Every server call
''' uses WebServiceLocal when wc_tipoacesso is "D" and a SOAP client from criar_obj_web(0)
''' otherwise. The grid and the details handler share tblogs, so the handler's row index only works
''' against the last loaded result. For purchase records, filtrar_compra must succeed before
''' tbpedcompra and tbfornecedor are read.
''' </summary>
Public Class frmLogVisualizar
    Dim tblogs_tipo As New DataTable
    Dim tbusuario As New DataTable
    Dim tbloja As New DataTable

    ''' <summary>
    ''' Each query puts a new table object here instead of refilling it, so LogsBindingSource is
    ''' reassigned after every load.
    ''' </summary>
    Public tblogs As New DataTable

    Dim tbpedcompra As New DataTable
    Dim tbfornecedor As New DataTable


    Private Sub frmLogVisualizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both ends default to today, so the first query asked for covers the current day only.
        dtInicio.DateTime = Today()
        dtFinal.DateTime = Today()

        ' The lookups load first so the grid's lookup columns can resolve as soon as the logs are
        ' bound; a False from either step closes the form.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            If filtrar_periodo() = False Then
                Me.Dispose()
            End If
        End If

    End Sub
    Function carrega_dataset() As Boolean

        ' Clearing empties the old instances, which may still be bound, before the service calls
        ' replace them with new tables.
        tblogs_tipo.Rows.Clear()
        tbusuario.Rows.Clear()
        tblogs.Rows.Clear()

        Try

            exibir_aguardando()
            ' "D" selects the local service object; any other value builds a SOAP client for the
            ' same calls.
            If wc_tipoacesso = "D" Then


                tblogs_tipo = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "logs_tipo", "*", "rotina", "descricao", "")
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "")
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else

                Dim WsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web(0)
                ' returns.
                WsLordaNor = criar_obj_web(0)

                tblogs_tipo = WsLordaNor.carrega_cadastro_padrao_2order(wn_wregcliente, "logs_tipo", "*", "rotina", "descricao", "")
                tbusuario = WsLordaNor.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "*", "cod_loja", "descricao", "")
                tbloja = WsLordaNor.dsCadastros_loja_resumo_todas(wn_wregcliente)

            End If
            fechar_aguardando()

            ' Or evaluates all three checks, and any single empty table fails the whole load.
            If tb_Vazia(tblogs_tipo) Or
                tb_Vazia(tbusuario) Or
                tb_Vazia(tbloja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LogstipoBindingSource.DataSource = tblogs_tipo
            UsuarioBindingSource.DataSource = tbusuario
            LogsBindingSource.DataSource = tblogs

            LojaBindingSource.DataSource = tbloja

            Return True

        Catch ex As Exception
            ' An exception may skip the fechar_aguardando call in the Try block, so the waiting
            ' indicator is closed again here.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The return value is ignored, so a failed refresh only shows the error and leaves the
        ' form open.
        filtrar_periodo()
    End Sub

    Function filtrar_periodo() As Boolean
        tblogs.Rows.Clear()

        Dim wdt_dataini As DateTime = data_sem_hora(dtInicio.DateTime)
        Dim wdt_datafin As DateTime = data_sem_hora(dtFinal.DateTime)

        ' These six tables describe a SELECT (tables, fields, joins, where, order, group) and are
        ' all sent to select_tabelas_padrao_unica.
        Dim T As New DataTable("tabelas")
        Dim C As New DataTable("campos")
        Dim J As New DataTable("join")
        Dim W As New DataTable("where")
        Dim O As New DataTable("order")
        Dim G As New DataTable("group")
        tabelas_SELECT_criar(T, C, J, W, O, G)
        tabelas_SELECT_inserirtabela(T, "logs", "logs", 0)
        tabelas_SELECT_inserircampos(C, "logs", "*")

        ' Two conditions make the range inclusive at both ends: data >= start and data <= end,
        ' with rows ordered by codigo.
        tabelas_SELECT_inserirwhere(W, "logs", "data", "Date", 0, wdt_dataini, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(W, "logs", "data", "Date", 0, wdt_datafin, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(O, "logs", "codigo")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tblogs = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, T, C, W, J, O, G)
            Else
                Dim WsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WsLordaNor = criar_obj_web(0)
                tblogs = WsLordaNor.select_tabelas_padrao_unica(wn_wregcliente, T, C, W, J, O, G)
            End If
            fechar_aguardando()

            ' An empty result is handled as an error, so on load a period with no logs closes the
            ' form.
            If tb_Vazia(tblogs) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LogsBindingSource.DataSource = tblogs


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the purchase order whose codigo matches, then its supplier using the order's
    ''' cod_fornecedor.
    ''' </summary>
    Function filtrar_compra(wn_codigopedido As Integer) As Boolean
        tbpedcompra.Rows.Clear()
        tbfornecedor.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbpedcompra = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", wn_codigopedido)

                If tb_Vazia(tbpedcompra) = False Then
                    ' With zero order rows the supplier query is skipped, tbfornecedor stays as it
                    ' was cleared, and the check below decides the result.
                    If tbpedcompra.Rows.Count = 0 Then

                    Else
                        tbfornecedor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", tbpedcompra.Rows(0)("cod_fornecedor"))
                    End If
                End If


            Else

                Dim WsLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WsLordaNor = criar_obj_web(0)

                tbpedcompra = WsLordaNor.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", wn_codigopedido)

                If tb_Vazia(tbpedcompra) = False Then
                    If tbpedcompra.Rows.Count = 0 Then

                    Else
                        tbfornecedor = WsLordaNor.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", tbpedcompra.Rows(0)("cod_fornecedor"))
                    End If
                End If


            End If
            fechar_aguardando()

            ' Success requires both tables to be non-empty, which the caller relies on when it
            ' reads Rows(0) of each.
            If tb_Vazia(tbpedcompra) = True Or tb_Vazia(tbfornecedor) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PedcompraBindingSource.DataSource = tbpedcompra
            fornecedorBindingSource.DataSource = tbfornecedor

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function




    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Log de Transações", True)
    End Sub
    Private Sub navDetalhes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked

        ' Without a valid focused row there is nothing to look up in tblogs.
        If linha_valida(GridView1) = False Then Exit Sub

        Dim idrow As DataRow
        ' wn_linhadev gives the index used in tblogs for the grid's focused row.
        idrow = tblogs.Rows(wn_linhadev(GridView1))

        ' cod_origem picks the dialog to open, and chave carries the key of the source record;
        ' values outside 1 to 7 do nothing.
        Select Case idrow("cod_origem") '( 1-Compra,2-Transferência,3-Inventário,4-KitDesconto )
            Case 1
                If filtrar_compra(idrow("chave")) Then
                    ' The order and supplier values go into shared structures that
                    ' frmHistoricoRecebimento reads once it opens.
                    stPedido.codigo = tbpedcompra.Rows(0)("codigo")
                    stPedido.codigopedido = tbpedcompra.Rows(0)("codigopedido")
                    stFornecedor.fantasia = tbfornecedor.Rows(0)("fantasia")
                    stRecebimento.botoes_correcao = False
                    frmHistoricoRecebimento.ShowDialog()
                End If

            Case 2
                stTransferencia.confirma = False '(Ainda não foi confirmado)
                stTransferencia.codigo = idrow("chave")
                stTransferencia.operacao = "P"
                frmTransferenciaIncluir.ShowDialog()

            Case 3
                stInventario.codigo = idrow("chave")
                frmInventarioDetalhe.ShowDialog()
            Case 4
                stDesconto.codigo = idrow("chave")
                frmAutorizacaoDescontoExibe.ShowDialog()
            Case 5
                ' This case sends no key and only passes this form's name through wc_nomeform.
                wc_nomeform = Me.Name
                frmListagemCaixaDetalheVenda.ShowDialog()
            Case 6
                stDefeito.confirma = False
                stDefeito.codigo = idrow("chave")
                stDefeito.operacao = "P"
                frmDefeitoIncluir.ShowDialog()

            Case 7
                ' The note dialog opens with saving and XML reading switched off and is told which
                ' form called it.
                stPagarNota.codnota = idrow("chave")
                stPagarNota.exibirsalvar = False
                stPagarNota.nomeform = Me.Name
                stPagarNota.leituraXML = False
                frmNotasLancar.ShowDialog()

        End Select


        idrow = Nothing
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and frees it without running any further queries.
        Me.Dispose()
    End Sub
End Class
