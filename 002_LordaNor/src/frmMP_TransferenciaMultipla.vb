''' <summary>
''' Lets the user split a requested product quantity across stores that hold stock, and send it all
''' to one destination store in a single web service call. On load, each stock row with a positive
''' quantity is copied from frmMP_PedidoLojaAtendimento into tb, where the user types qtdtransfere.
''' On confirm, the typed amounts are checked against the ordered quantities. Rows are then grouped
''' by source store into a header table and an item table, linked by wn_chave. A reply whose first
''' row has a true "vf" sets the shared confirmation flag and closes the form.
''' </summary>
Public Class frmMP_TransferenciaMultipla
    ''' <summary>
    ''' Grid rows. The columns are created only once. A later load of the same instance clears the
    ''' rows instead, so columns are never added twice.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' Key counter, reset to 0 before each submission. It goes up by one for each new source store,
    ''' so headers are numbered 1, 2, … and each item carries its header's key.
    ''' </summary>
    Dim wn_chave As Integer
    Private Sub frmMP_TransferenciaMultipla_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If tb.Columns.Count = 0 Then
            tb.Columns.Add("sku", GetType(String))
            tb.Columns.Add("fantasia", GetType(String))
            tb.Columns.Add("cod_loja", GetType(Integer))
            tb.Columns.Add("cod_produto", GetType(Integer))
            tb.Columns.Add("qtdestoque", GetType(Integer))
            tb.Columns.Add("qtdtransfere", GetType(Integer))
        Else
            tb.Rows.Clear()
        End If

        LojaestoquefilhoBindingSource.DataSource = frmMP_PedidoLojaAtendimento.tbExibe
        LojaBindingSource.DataSource = frmMP_PedidoLojaAtendimento.tbLoja
        ' A value of 0 means no destination store is chosen. consistencia_processo rejects 0
        ' before anything is sent.
        cmbLoja.EditValue = 0

        popular_estoque_loja()
    End Sub
    Function popular_estoque_loja() As Boolean
        'Popular a grade dos itens que pode transferir / dar saída
        Dim wn_lin As Integer
        Dim drw As DataRow

        For wn_lin = 0 To frmMP_PedidoLojaAtendimento.DsMarketplace.loja_estoque_filho.Rows.Count - 1
            drw = frmMP_PedidoLojaAtendimento.DsMarketplace.loja_estoque_filho.Rows(wn_lin)

            ' Rows with zero or negative stock are skipped. The store's display name is looked up
            ' by its code in tbLoja.
            If drw("qtdestoque") > 0 Then
                tb.Rows.Add()
                tb.Rows(tb.Rows.Count - 1)("sku") = drw("sku")
                tb.Rows(tb.Rows.Count - 1)("fantasia") = find_dataset(frmMP_PedidoLojaAtendimento.tbLoja, "codigo", "fantasia", CInt(drw("cod_loja")))
                tb.Rows(tb.Rows.Count - 1)("cod_loja") = drw("cod_loja")
                tb.Rows(tb.Rows.Count - 1)("cod_produto") = drw("cod_produto")
                tb.Rows(tb.Rows.Count - 1)("qtdestoque") = drw("qtdestoque")
                ' Transfer amounts start at 0. Rows left at 0 produce no header or item on
                ' submission.
                tb.Rows(tb.Rows.Count - 1)("qtdtransfere") = 0
            End If

            drw = Nothing
        Next

        TransferenciamultiplaBindingSource.DataSource = tb

        ' With more than 10 rows, the groups start collapsed so the grid stays short. Otherwise
        ' they are expanded.
        If tb.Rows.Count > 10 Then
            GridView2.CollapseAllGroups()
        Else
            GridView2.ExpandAllGroups()
        End If

        Return True
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' Commits a value still open in a grid cell. Without this, the last typed quantity would
        ' be missed by the checks and the totals.
        GridView2.PostEditor()

        If Not consistencia_processo() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Confirma operação com destino para a loja " & cmbLoja.Text & " ?") Then
            Exit Sub
        End If

        'Incluir aqui os itens que foram confirmados para transferência
        Dim tbcabec As New DataTable("cabec")
        Dim tbitem As New DataTable("item")

        tbcabec.Columns.Add("chave", GetType(Integer))
        tbcabec.Columns.Add("cod_lojasaida", GetType(Integer))
        tbcabec.Columns.Add("cod_lojaentrada", GetType(Integer))
        tbcabec.Columns.Add("qtde_total", GetType(Integer))


        tbitem.Columns.Add("chave", GetType(Integer))
        tbitem.Columns.Add("cod_produto", GetType(Integer))
        tbitem.Columns.Add("qtde_original", GetType(Integer))

        wn_chave = 0

        Dim wn_lin As Integer

        For wn_lin = 0 To tb.Rows.Count - 1
            Dim drw As DataRow

            drw = tb.Rows(wn_lin)
            ' incluir_transferencia runs for every nonzero row, but only the first call for a
            ' store adds data. Example: store 3 with 2, store 3 with 1, store 5 with 4 gives
            ' header (1, 3, dest, 3) with two items, and header (2, 5, dest, 4) with one item.
            If drw("qtdtransfere") <> 0 Then
                incluir_transferencia(CInt(drw("cod_loja")), CInt(cmbLoja.EditValue), tbcabec, tbitem)
            End If

            drw = Nothing
        Next

        ' Definindo os inicados para a conexão Serviço Web
        Dim wn_codstatus As Integer
        Dim wc_processo As String
        Dim wn_codloja As Integer
        Dim wb_dadosuficientes As Boolean
        Dim tbitens As DataTable
        Dim wc_erro As String = ""


        ' The order status comes from the currently selected row of the orders grid. The virtual
        ' store code comes from the first parameter row.
        wn_codstatus = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(Rotinas.wn_linhadev(frmMP_Pedidos.GridView1))("cod_status")
        wc_processo = "TRANSFERENCIA MÚLTIPLA"
        wn_codloja = frmMP_Pedidos.dsTabelas.Tables("mp_parametros").Rows(0)("cod_lojavirtual")
        wb_dadosuficientes = True
        tbitens = New DataTable

        ' Access type "D" calls WebServiceLocal directly. Any other type goes through a SOAP
        ' client built by criar_obj_web.
        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try
                Rotinas.exibir_aguardando()

                tbitens = WebServiceLocal.frmMP_TransferenciasMultiplasEfetivar(
                        VariaveisPublicas.wn_wregcliente,
                        VariaveisPublicas.stMarketPlace.codpedido,
                        wn_codstatus,
                        5,
                        VariaveisPublicas.stUsuario.codigo,
                        wc_processo,
                        tbcabec,
                        tbitem,
                        wn_codloja
                    )

            Catch ex As Exception
                ' On this path every exception leaves wc_erro empty, so only the generic
                ' connection message is shown.
                wb_dadosuficientes = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else

            Try
                Rotinas.exibir_aguardando()

                Dim servicoLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                servicoLocal = criar_obj_web(0)

                tbitens = servicoLocal.frmMP_TransferenciasMultiplasEfetivar(
                        VariaveisPublicas.wn_wregcliente,
                        VariaveisPublicas.stMarketPlace.codpedido,
                        wn_codstatus,
                        5,
                        VariaveisPublicas.stUsuario.codigo,
                        wc_processo,
                        tbcabec,
                        tbitem,
                        wn_codloja
                    )
            Catch ex As System.Net.WebException
                ' A WebException is treated as a connection failure. Any other exception keeps its
                ' message, so the error text is shown instead.
                wb_dadosuficientes = False
            Catch ex As Exception
                wc_erro = ex.Message
                wb_dadosuficientes = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        End If

        If Not wb_dadosuficientes Then

            If wc_erro <> "" Then
                Rotinas.erro_comum(wc_erro)
            Else
                Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            End If

        Else

            ' 3) (10/03/21) VERIFICA SE A VF RETORNOU FALSE PARA EXIBIR A MENSAGEM DE ERRO CORRETAMENTE

            If tbitens.Rows(0)("vf") = False Then

                ' Only the first reply row is read. When its "vf" is false, that row's "mensagem"
                ' is shown and the form stays open for correction.
                Rotinas.erro_comum(CStr(tbitens.Rows(0)("mensagem")))

            Else
                ' Success sets the shared flag confirmatransferenciamultipla and disposes the
                ' form.
                VariaveisPublicas.stMarketPlace.confirmatransferenciamultipla = True
                Me.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds one header for the source store and one item per nonzero row of that store, but only if
    ''' no header exists yet for it. All rows use the same destination, so the lookup compares only
    ''' cod_lojasaida. Always returns True.
    ''' </summary>
    Function incluir_transferencia(wn_codlojasaida As Integer, wn_codlojaentrada As Integer, tbcabec As DataTable, tbitem As DataTable) As Boolean
        'Monta a estrutura a ser enviada para o servidor
        Dim wb_achou As Boolean = False
        Dim wn_lin As Integer
        Dim wn_qtd_total As Integer = 0

        For wn_lin = 0 To tbcabec.Rows.Count - 1
            Dim drw As DataRow
            drw = tbcabec.Rows(wn_lin)
            If drw("cod_lojasaida") = wn_codlojasaida Then
                wb_achou = True
                Exit For
            End If
            drw = Nothing
        Next

        If wb_achou = False Then
            wn_chave = wn_chave + 1
            tbcabec.Rows.Add()
            With tbcabec.Rows(tbcabec.Rows.Count - 1)
                .Item("chave") = wn_chave
                .Item("cod_lojasaida") = wn_codlojasaida
                .Item("cod_lojaentrada") = wn_codlojaentrada
                ' qtde_total is the sum of qtdtransfere over all of this store's rows. Zero rows
                ' add nothing to it.
                .Item("qtde_total") = soma_qtd_loja(wn_codlojasaida)
            End With

            For wn_lin = 0 To tb.Rows.Count - 1
                If tb.Rows(wn_lin)("cod_loja") = wn_codlojasaida Then
                    ' Items take the header's key just assigned. qtde_original carries the typed
                    ' transfer amount.
                    If tb.Rows(wn_lin)("qtdtransfere") <> 0 Then
                        tbitem.Rows.Add()
                        With tbitem.Rows(tbitem.Rows.Count - 1)
                            .Item("chave") = wn_chave
                            .Item("cod_produto") = tb.Rows(wn_lin)("cod_produto")
                            .Item("qtde_original") = tb.Rows(wn_lin)("qtdtransfere")
                        End With
                    End If
                End If
            Next

        End If


        Return True
    End Function
    ''' <summary>
    ''' Totals qtdtransfere over every tb row of the given store, across all products.
    ''' </summary>
    Function soma_qtd_loja(wn_codloja As Integer) As Integer
        Dim wn_lin As Integer
        Dim wn_qtd_total As Integer = 0

        For wn_lin = 0 To tb.Rows.Count - 1
            Dim drw As DataRow
            drw = tb.Rows(wn_lin)
            If drw("cod_loja") = wn_codloja Then
                wn_qtd_total = wn_qtd_total + drw("qtdtransfere")
            End If
            drw = Nothing
        Next

        Return wn_qtd_total
    End Function
    ''' <summary>
    ''' Fails when no destination is chosen, or when any product in tbExibe does not get exactly its
    ''' ordered quantity. A product present in tb but absent from tbExibe is not checked.
    ''' </summary>
    Function consistencia_processo() As Boolean
        If cmbLoja.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a loja de destino.")
            Return False
        End If

        Dim wn_lin As Integer
        Dim wn_qtdproduto As Integer

        For wn_lin = 0 To frmMP_PedidoLojaAtendimento.tbExibe.Rows.Count - 1
            Dim drw As DataRow

            drw = frmMP_PedidoLojaAtendimento.tbExibe.Rows(wn_lin)

            wn_qtdproduto = somar_pedidos_transferencia(CInt(drw("cod_produto")))

            ' Example: an order of 5, split as 3 at one store and 2 at another, passes. A split of
            ' 3 and 3 is rejected, and so is 4 alone.
            If wn_qtdproduto <> drw("qtd") Then
                Rotinas.mensagem("Atenção!", "Quantidades divergentes entre pedido e transferências.")
                Return False
            End If

            drw = Nothing
        Next
        Return True
    End Function
    ''' <summary>
    ''' Totals qtdtransfere for one product across all source stores.
    ''' </summary>
    Function somar_pedidos_transferencia(wn_codproduto As Integer) As Integer
        Dim wn_lin As Integer
        Dim wn_qtd As Integer = 0

        For wn_lin = 0 To tb.Rows.Count - 1
            Dim drw As DataRow

            drw = tb.Rows(wn_lin)

            If drw("cod_produto") = wn_codproduto Then
                wn_qtd = wn_qtd + drw("qtdtransfere")
            End If
            drw = Nothing

        Next

        Return wn_qtd
    End Function
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Cancelling closes the form without setting the confirmation flag.
        Me.Dispose()
    End Sub
End Class
