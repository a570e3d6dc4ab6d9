' Supports the automated handling of marketplace orders. Helpers build per-store stock tables from
' order items, check whether a store can supply every item and what it has left over, total stock
' per product, and send the stock rotation data to the server. Every server call goes to
' WebServiceLocal when wc_tipoacesso is "D", and otherwise to the SOAP client from
' criar_obj_web(0). Other routines send a store an SMS notice and log it, re-run automation for
' orders in status 10 or 11, and move an order from status 4 to 6 when the parameters allow
' confirmation. The shared state they read (wc_tipoacesso, wn_wregcliente, stSMS) must be set
' beforehand.
Imports System.Runtime.InteropServices.ComTypes
Imports System.ServiceModel.Configuration
Imports DevExpress.Accessibility
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraScheduler.Native

Partial Module automatizacao_status
    ''' <summary>
    ''' Sends the order, the serving store, the transfer origin store and the aggregated per-product
    ''' stock table to the server's rotation routine. Returns False if the call throws or if the
    ''' server reports failure.
    ''' </summary>
    Public Function mp_registrar_rodizio(ByVal wn_codigopedido As Integer, ByVal wn_lojaatende As Integer, ByVal wn_lojatransfereorigem As Integer, ByVal tbEstoqueTotal As DataTable) As Boolean
        Dim wvf_sucesso As Boolean = True
        Dim dsRecebe As New DataTable
        ' "D" selects the in-process service object; any other access type goes through the SOAP
        ' client.
        If wc_tipoacesso = "D" Then
            Try
                dsRecebe = WebServiceLocal.frmMP_Auto_RodizioQuantidadesAtendimento(wn_wregcliente, wn_codigopedido, wn_lojaatende, wn_lojatransfereorigem, tbEstoqueTotal)
            Catch ex As Exception
                wvf_sucesso = False
            Finally

            End Try
        Else
            Try
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the previous line is replaced by the instance that
                ' criar_obj_web(0) returns.
                wsRetaguarda = criar_obj_web(0)
                dsRecebe = wsRetaguarda.frmMP_Auto_RodizioQuantidadesAtendimento(wn_wregcliente, wn_codigopedido, wn_lojaatende, wn_lojatransfereorigem, tbEstoqueTotal)
            Catch ex As Exception
                wvf_sucesso = False
            Finally

            End Try
        End If
        ' Exceptions are swallowed, so the caller sees only False and no error detail.
        If wvf_sucesso = False Then Return False

        ' The server reports its result in the "vf" column of the first returned row.
        If dsRecebe.Rows(0).Item("vf") = False Then Return False

        Return True
    End Function
    ''' <summary>
    ''' Reads the SMS credentials from the first parameter row, fills the shared stSMS structure and
    ''' sends a fixed notice that contains the order number. Returns False only when the parameter
    ''' table is empty or a credential is missing. Once a send is attempted it returns True, whether
    ''' or not delivery succeeded.
    ''' </summary>
    Public Function enviar_sms_aviso(ByVal wc_fone As String, ByVal wn_codigopedido As Integer, ByVal tbCBParametros As DataTable) As Boolean
        If tbCBParametros.Columns.Count = 0 Then Return False
        If tbCBParametros.Rows.Count = 0 Then Return False
        Dim wc_usuario As String = ""
        Dim wc_senha As String = ""

        With tbCBParametros.Rows(0)
            If Not IsDBNull(.Item("usuario")) Then
                wc_usuario = Trim(.Item("usuario"))
            End If
            If Not IsDBNull(.Item("senha")) Then
                wc_senha = Trim(.Item("senha"))
            End If
        End With

        ' Null columns leave the values as "", so a null credential and a blank one are both
        ' rejected here, before stSMS is touched.
        If wc_usuario = "" Or wc_senha = "" Then Return False

        ' The enviosmslocal flag is passed unchanged to enviarSMS.
        Dim wvf_enviosmslocal As Boolean = tbCBParametros.Rows(0).Item("enviosmslocal")
        stSMS.usuario = wc_usuario
        stSMS.senha = wc_senha
        stSMS.fone = wc_fone
        stSMS.mensagem = "Pedido do Marketplace numero " & wn_codigopedido & " precisa da sua confirmacao."
        Dim StatusEnvio As String = enviarSMS(wvf_enviosmslocal)

        ' Only status "000" leads to a log entry. Any other status is ignored, and the function
        ' still returns True.
        If StatusEnvio = "000" Then
            registrar_mensagem_marketplace(wc_fone)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Logs a sent message by building an insert description for cb_mensagem (date, time, phone,
    ''' msgextra 3) and submitting it through atualizar_tabelas_padrao. Returns False when the call
    ''' throws or when the first result row's "vf" is False.
    ''' </summary>
    Public Function registrar_mensagem_marketplace(ByVal wc_fone As String) As Boolean

        Dim wd_agora As Date = Now
        ' Builds an HH:MM:SS string, zero-padding each part to two digits, so 9:05:07 becomes
        ' "09:05:07". Hour, minute and second all come from one Now reading, so they stay
        ' consistent.
        Dim wc_hora As String = strzeron(Hour(wd_agora), 2) & ":" & strzeron(Minute(wd_agora), 2) & ":" & strzeron(Second(wd_agora), 2)
        Dim tbPedido As New DataTable("tabelas")

        Dim tbCampos As New DataTable("campos")
        ' The two description tables must be given their columns first; the insert helpers below
        ' add rows that expect that layout.
        tabelas_IUD_criar(tbPedido, tbCampos)
        tabelas_IUD_inserirtabela(tbPedido, "insert", "cb_mensagem", "", 0)
        tabelas_IUD_inserircampo(tbCampos, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hora, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "cb_mensagem", "celmensagem", "String", 0, Today, wc_fone, 0, True)
        tabelas_IUD_inserircampo(tbCampos, "cb_mensagem", "msgextra", "Int", 3, Today, "", 0, True)

        Dim wvf_sucesso As Boolean = True
        Dim dsRecebe As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                dsRecebe = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPedido, tbCampos, "", "", 0)
            Catch ex As Exception
                wvf_sucesso = False
            Finally

            End Try
        Else
            Try
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                dsRecebe = wsRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tbPedido, tbCampos, "", "", 0)
            Catch ex As Exception
                wvf_sucesso = False
            Finally

            End Try
        End If
        If wvf_sucesso = False Then Return False

        If dsRecebe.Rows(0).Item("vf") = False Then Return False


        Return True
    End Function
    ''' <summary>
    ''' Appends one row per order item to tbEstoqueLoja with the store code, product and qtdvenda
    ''' taken from the item's qtd. qtdestoque is not set here and must be filled in later, before
    ''' the feasibility checks below can compare it. Always returns True.
    ''' </summary>
    Public Function popular_produto_por_loja(ByVal wn_codloja As Integer, ByVal tbItensPedido As DataTable, ByVal tbEstoqueLoja As DataTable) As Boolean
        Dim y As Integer

        For y = 0 To tbItensPedido.Rows.Count - 1
            ' Rows.Add() with no arguments appends a blank row, which is then reached as the last
            ' row and filled in.
            tbEstoqueLoja.Rows.Add()
            With tbEstoqueLoja.Rows(tbEstoqueLoja.Rows.Count - 1)
                .Item("cod_loja") = wn_codloja
                .Item("cod_produto") = tbItensPedido.Rows(y).Item("cod_produto")
                .Item("qtdvenda") = tbItensPedido.Rows(y).Item("qtd")
            End With
        Next y

        Return True
    End Function
    ''' <summary>
    ''' Scans linearly for the first row matching both store and product whose qtdtotal is positive.
    ''' Matching rows with zero or negative qtdtotal are skipped and the scan goes on, so the result
    ''' is 0 when no positive row exists.
    ''' </summary>
    Public Function retorna_estoque_produto_loja(ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer, ByVal tbEstoque As DataTable) As Integer
        Dim wn_qtd As Integer = 0

        Dim x As Integer
        For x = 0 To tbEstoque.Rows.Count - 1
            With tbEstoque.Rows(x)
                If .Item("cod_loja") = wn_codloja And .Item("cod_produto") = wn_codproduto Then
                    If .Item("qtdtotal") > 0 Then
                        wn_qtd = .Item("qtdtotal")
                        Exit For
                    End If
                End If
            End With
        Next x

        Return wn_qtd
    End Function
    ''' <summary>
    ''' Performs the same first-positive-match lookup as retorna_estoque_produto_loja, but against
    ''' the pending-stock table.
    ''' </summary>
    Public Function retorna_estoque_produto_loja_pendente(ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer, ByVal tbEstoquePendente As DataTable) As Integer
        Dim wn_qtd As Integer = 0

        Dim x As Integer
        For x = 0 To tbEstoquePendente.Rows.Count - 1
            With tbEstoquePendente.Rows(x)
                If .Item("cod_loja") = wn_codloja And .Item("cod_produto") = wn_codproduto Then
                    If .Item("qtdtotal") > 0 Then
                        wn_qtd = .Item("qtdtotal")
                        Exit For
                    End If
                End If
            End With
        Next x

        Return wn_qtd
    End Function
    ''' <summary>
    ''' Returns "S" only if every row for the store has qtdestoque at least qtdvenda. A store with
    ''' no rows also yields "S". For example, rows (stock 5, sale 3) and (2, 4) give "N" because 2
    ''' &lt; 4.
    ''' </summary>
    Public Function retorna_possibilidade_atendimento(ByVal wn_codloja As Integer, ByVal tbEstoqueLoja As DataTable) As String
        Dim wc_possibilidade As String = "N"
        Dim y As Integer
        Dim wvf_possibilidade = True
        For y = 0 To tbEstoqueLoja.Rows.Count - 1
            With tbEstoqueLoja.Rows(y)
                If .Item("cod_loja") = wn_codloja Then
                    If .Item("qtdestoque") < .Item("qtdvenda") Then
                        wvf_possibilidade = False
                        Exit For
                    End If
                End If
            End With
        Next y

        If wvf_possibilidade Then
            wc_possibilidade = "S"
        End If

        Return wc_possibilidade
    End Function
    ''' <summary>
    ''' Sums qtdestoque minus qtdvenda over the store's rows, but returns 0 as soon as any row falls
    ''' short. For example, (5, 3) and (7, 4) give 2 + 3 = 5, while (5, 3) and (2, 4) give 0. The
    ''' declared return type is String, so the integer is converted on return.
    ''' </summary>
    Public Function retorna_qtdtotal_loja(ByVal wn_codloja As Integer, ByVal tbEstoqueLoja As DataTable) As String
        Dim wn_qtd As Integer = 0
        Dim y As Integer
        Dim wvf_possibilidade = True
        For y = 0 To tbEstoqueLoja.Rows.Count - 1
            With tbEstoqueLoja.Rows(y)
                If .Item("cod_loja") = wn_codloja Then
                    ' The shortfall row's negative difference is added before the check, but the
                    ' reset after the loop discards the whole sum.
                    wn_qtd = wn_qtd + (.Item("qtdestoque") - .Item("qtdvenda"))
                    If .Item("qtdestoque") < .Item("qtdvenda") Then
                        wvf_possibilidade = False
                        Exit For
                    End If
                End If
            End With
        Next y

        If wvf_possibilidade = False Then
            wn_qtd = 0
        End If

        Return wn_qtd
    End Function
    ''' <summary>
    ''' Adds a total row for a product only the first time it is seen. qtdtotal is the sum of
    ''' qtdestoque over that product's rows in all stores, so 4 in store 1 and 6 in store 2 give 10.
    ''' Later calls for the same product leave the existing total unchanged. Always returns True.
    ''' </summary>
    Public Function preencher_tabela_estoque_total(ByVal wn_codproduto As Integer, ByVal tbEstoqueLoja As DataTable, ByVal tbEstoqueTotal As DataTable) As Boolean
        Dim y As Integer
        Dim wvf_cadastrarproduto As Boolean = True
        Dim wn_qtd As Integer = 0
        For y = 0 To tbEstoqueTotal.Rows.Count - 1
            With tbEstoqueTotal.Rows(y)
                If .Item("cod_produto") = wn_codproduto Then
                    wvf_cadastrarproduto = False
                    Exit For
                End If
            End With
        Next y
        ' The first loop only detects an existing row; summing and adding happen only when none
        ' was found.
        If wvf_cadastrarproduto Then
            For y = 0 To tbEstoqueLoja.Rows.Count - 1
                With tbEstoqueLoja.Rows(y)
                    If .Item("cod_produto") = wn_codproduto Then
                        wn_qtd = wn_qtd + tbEstoqueLoja.Rows(y).Item("qtdestoque")
                    End If
                End With
            Next y
            tbEstoqueTotal.Rows.Add()
            tbEstoqueTotal.Rows(tbEstoqueTotal.Rows.Count - 1).Item("cod_produto") = wn_codproduto
            tbEstoqueTotal.Rows(tbEstoqueTotal.Rows.Count - 1).Item("qtdtotal") = wn_qtd
        End If

        Return True
    End Function
    ''' <summary>
    ''' Fetches the codes and tipofatura of orders in status 10 and 11 in a single request, with
    ''' each status queried under its own alias. It then runs automatizar_pedidos_markeplace on each
    ''' order with False as the second argument. Returns False if the request fails, if no tables
    ''' come back, or if any order's processing throws. A throw stops the remaining orders from
    ''' being processed.
    ''' </summary>
    Public Function redirecionar_recusas() As Boolean
        Dim wvf_sucesso As Boolean = True
        Dim dsRecebe As New DataSet
        Dim y As Integer
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        'Pedidos com status 10
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pedido", "mp_pedido10", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido10", "codigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido10", "tipofatura")
        ' The where row is tied to the alias, so each alias gets its own status filter even though
        ' both read mp_pedido.
        tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido10", "mp_pedido.cod_status", "Int", 10, Today, "", 0, False, "=")
        'Pedidos com status 11
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pedido", "mp_pedido11", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido11", "codigo")
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido11", "tipofatura")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido11", "mp_pedido.cod_status", "Int", 11, Today, "", 0, False, "=")
        Try
            If wc_tipoacesso = "D" Then
                dsRecebe = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                dsRecebe = wsRetaguarda.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            ' An empty DataSet means nothing can be processed, so the loops are skipped and the
            ' function reports failure.
            If dsRecebe.Tables.Count = 0 Then
                wvf_sucesso = False
            End If
            If wvf_sucesso Then
                ' The aliases given to tabelas_SELECT_inserirtabela become the table names inside
                ' the returned DataSet.
                For y = 0 To dsRecebe.Tables("mp_pedido10").Rows.Count - 1
                    With dsRecebe.Tables("mp_pedido10").Rows(y)
                        automatizar_pedidos_markeplace(.Item("codigo"), False, .Item("tipofatura"))
                    End With
                Next y
                ' Status 11 orders are handled only after every status 10 order.
                For y = 0 To dsRecebe.Tables("mp_pedido11").Rows.Count - 1
                    With dsRecebe.Tables("mp_pedido11").Rows(y)
                        automatizar_pedidos_markeplace(.Item("codigo"), False, .Item("tipofatura"))
                    End With
                Next y

            End If
        Catch ex As Exception
            wvf_sucesso = False
        End Try


        Return wvf_sucesso
    End Function
    ''' <summary>
    ''' Loads, in one request, the order's status and store, every mp_autolojaatende row and the
    ''' marketplace priority parameters. Only an order in status 4 can be confirmed, which moves it
    ''' to status 6 and returns True. Every other path records a message through
    ''' mp_auto_troca_status_pedido or simply returns False.
    ''' </summary>
    Public Function mp_auto_confirma_atendimento(ByVal wn_codpedido As Integer) As Boolean
        Dim wvf_sucesso As Boolean = False
        Dim wc_mensagem As String = ""

        Dim dsRecebe As New DataSet
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        'Dados do pedido a confirmar
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "cod_status")
        tabelas_SELECT_inserircampos(tbCampos, "mp_pedido", "cod_loja")
        tabelas_SELECT_inserirwhere(tbWhere, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedido, Today, "", 0, False, "=")
        'Parâmetros da Automatização do Marketplace
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_autolojaatende", "mp_autolojaatende", 0)
        ' "*" brings back every column, including cod_loja and auto_confirma, which the per-store
        ' lookup below needs.
        tabelas_SELECT_inserircampos(tbCampos, "mp_autolojaatende", "*")
        'Parâmetros do Market Place
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "auto_prioridade")
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "auto_codlojaprioridade")
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "auto_confirmaprioridade")
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "auto_emiteprioridade")
        Try
            If wc_tipoacesso = "D" Then
                dsRecebe = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                dsRecebe = wsRetaguarda.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            ' The flag becomes True only once the request returns without throwing.
            wvf_sucesso = True
        Catch ex As Exception
            wvf_sucesso = False
        End Try
        If wvf_sucesso Then
            If dsRecebe.Tables.Count = 0 Then
                wvf_sucesso = False
            End If
        End If

        If wvf_sucesso = False Then 'DEU ERRO
            ' On a failed request the status stays at 4 and only the error text is recorded.
            mp_auto_troca_status_pedido(wn_codpedido, 4, 4, "ERRO PARA CONFIRMAR ATENDIMENTO AUTOMÁTICO")
            wvf_sucesso = False
        Else
            If dsRecebe.Tables("mp_pedido").Rows(0).Item("cod_status") = 4 Then
                Dim wvf_mandaconfirma = False
                ' Priority confirmation needs all three conditions: priority mode on, the priority
                ' store equal to the order's store, and auto_confirmaprioridade true.
                If dsRecebe.Tables("mp_parametros").Rows(0).Item("auto_prioridade") = True Then
                    If dsRecebe.Tables("mp_parametros").Rows(0).Item("auto_codlojaprioridade") = dsRecebe.Tables("mp_pedido").Rows(0).Item("cod_loja") Then
                        If CBool(dsRecebe.Tables("mp_parametros").Rows(0).Item("auto_confirmaprioridade")) Then
                            wvf_mandaconfirma = True
                        End If
                    End If
                End If
                ' When the priority rule does not apply, the store's own auto_confirma flag
                ' decides, looked up by cod_loja in the mp_autolojaatende rows.
                If wvf_mandaconfirma = False Then
                    'Verificar se a loja confirma atendimentos
                    wvf_mandaconfirma = find_dataset_boolean(dsRecebe.Tables("mp_autolojaatende"), "cod_loja", "auto_confirma", dsRecebe.Tables("mp_pedido").Rows(0).Item("cod_loja"))
                End If
                If wvf_mandaconfirma Then
                    ' wvf_sucesso is still True from the request, so this path returns True.
                    mp_auto_troca_status_pedido(wn_codpedido, 4, 6, "PROCESSO AUTOMÁTICO")
                Else
                    'O atendimento não foi confirmado
                    wvf_sucesso = False
                End If
            Else
                ' Passing the current status as both old and new leaves the status unchanged and
                ' only records the rejection message.
                mp_auto_troca_status_pedido(wn_codpedido, dsRecebe.Tables("mp_pedido").Rows(0).Item("cod_status"), dsRecebe.Tables("mp_pedido").Rows(0).Item("cod_status"), "STATUS INVÁLIDO PARA CONFIRMAÇÃO DE ATENDIMENTO.")
                wvf_sucesso = False
            End If
        End If
        Return wvf_sucesso
    End Function
End Module
