' Loads the reference tables and order lists for a marketplace order screen, reading either
' through direct calls (when wc_tipoacesso is "D") or through the SOAP retaguarda client. On form
' load, carrega_dataset fills dsTabelas and tbComputador, then carregar_pedidos fills dsPedido and
' binds it to the grids. carregar_pedidos reads mp_canal from dsTabelas, and
' ajustar_status_transferencia_multipla needs an already loaded dsPedido, so the calls must run in
' that order. For orders flagged as multiple transfers, a colour/status code from 0 to 5 is
' written into cormultipla, and tbCorMultipla supplies the label for each code.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets up the controls, loads the reference data and then loads the first order list. If the
    ''' reference data fails to load, the form is disposed before any later step can touch the empty
    ''' dsTabelas.
    ''' </summary>
    Private Sub frmMP_Pedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Setting the interval to 60000 ms (one minute) has no immediate effect, because the timer
        ' is disabled a few lines below.
        If optTestePedido.Visible = True Then
            timer_sincronizar.Interval = 60000
        End If

        optTestePedido.EditValue = 1
        wl_sincropedidoativo = True

        cmdSincronizar.Enabled = True
        timer_sincronizar.Enabled = False

        ' Columns.Count is used as a Boolean here, so any non-zero count clears the columns. This
        ' leaves tbListaPedidosID with the single idPlugg column even when the form is loaded
        ' again.
        If tbListaPedidosID.Columns.Count Then
            tbListaPedidosID.Columns.Clear()
        End If
        tbListaPedidosID.Columns.Add("idPlugg", GetType(String))

        ' Each grid keeps its own saved layout, keyed by the form name, with "2" appended for the
        ' second grid.
        carregar_layout_grid(GridView1, Me.Name)
        carregar_layout_grid(GridView2, Me.Name & "2")

        dtInicio.DateTime = Today.AddDays(-15)
        dtFinal.DateTime = ultimo_dia(Today)
        ' Status option 2 with a disabled combo means carregar_pedidos passes status 0 (no status
        ' filter) on the initial load.
        optStatus.EditValue = 2
        cmbStatus.Enabled = False

        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' With no group set, this is the same query as the Pendentes button (type 1). Otherwise
        ' type 4 runs with the group code, and the channel description is resolved to a channel
        ' code inside carregar_pedidos.
        If stMarketPlace.consultagrupos = 0 Then
            carregar_pedidos(1, 0, 0, "")
        Else
            carregar_pedidos(4, 0, stMarketPlace.consultagrupos, stMarketPlace.consultagruposdescricaocanal)
        End If

        ' These two buttons are visible only for the VELMEREX user.
        If stUsuario.descricao = "VELMEREX" Then
            Me.cmdMudarParaEnviado.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            cmdVelmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            Me.cmdMudarParaEnviado.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            cmdVelmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        grupoAvancado.Enabled = False
        cmdSincronizarAuto.Enabled = False

        ' Reads row 0 of mp_parametros, which carrega_dataset already required to exist when it
        ' checked cod_lojavirtual.
        If dsTabelas.Tables("mp_parametros").Rows(0)("mp_avancado") = True Then
            grupoAvancado.Enabled = True

            If tbComputador.Rows.Count Then
                With tbComputador.Rows(0)
                    ' Automatic sync is enabled only when both the machine name and the serial
                    ' match the computer registered in computador_sincronizacao. That computer was
                    ' loaded into tbComputador by carrega_dataset.
                    If stUsuario.maquina = .Item("nome") And stUsuario.serie = .Item("serie") Then
                        cmdSincronizarAuto.Enabled = True
                    End If
                End With
            End If
        End If


    End Sub

    ''' <summary>
    ''' Builds a multi-table SELECT description (tables, fields, joins, wheres, order, group) and
    ''' fetches every table in it in one call into dsTabelas. It then checks the required parameters
    ''' and builds the helper tables. It returns False after showing an error, and the caller then
    ''' closes the form.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCopos As New DataTable("campos")
        Dim tbJoins As New DataTable("join")
        Dim tbWheres As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCopos, tbJoins, tbWheres, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_statuspedido", "mp_statuspedido", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_statuspedido", "*")
        tabelas_SELECT_inserirorder(tbOrder, "mp_statuspedido", "descricao")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_canal", "mp_canal", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_canal", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_contacanal", "mp_contacanal", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_contacanal", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "a_estado", "a_estado", 0)
        tabelas_SELECT_inserircampos(tbCopos, "a_estado", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_parametros", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_tipoentrega", "mp_tipoentrega", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_tipoentrega", "*")

        ' mp_contafull is the only table given explicit fields. It joins mp_contacanal and aliases
        ' both description columns, so the two descriptions do not collide in one result table.
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_contafull", "mp_contafull", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_contafull", "mp_contafull.codigo")
        tabelas_SELECT_inserircampos(tbCopos, "mp_contafull", "mp_contafull.cod_canal")
        tabelas_SELECT_inserircampos(tbCopos, "mp_contafull", "mp_contafull.descricao as descricao_full")
        tabelas_SELECT_inserircampos(tbCopos, "mp_contafull", "mp_contafull.cod_regra")
        tabelas_SELECT_inserircampos(tbCopos, "mp_contafull", "mp_contacanal.descricao as descrica_conta")
        tabelas_SELECT_inserirjoin(tbJoins, "mp_contafull", "inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_regracomissao", "mp_regracomissao", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_regracomissao", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_regrafrete", "mp_regrafrete", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_regrafrete", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_tipoentregadeclaracao", "mp_tipoentregadeclaracao", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_tipoentregadeclaracao", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pickparametros", "mp_pickparametros", 0)
        tabelas_SELECT_inserircampos(tbCopos, "mp_pickparametros", "*")

        tabelas_SELECT_inserirtabela(tbTabelas, "cb_parametros", "cb_parametros", 0)
        tabelas_SELECT_inserircampos(tbCopos, "cb_parametros", "usuario,senha,enviosmslocal")

        tbComputador.Rows.Clear()
        ' Stays 0 when mp_parametros has no sync computer, so tbComputador is then queried with
        ' code 0.
        Dim wn_codcomputador As Integer = 0

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCopos, tbWheres, tbJoins, tbOrder, tbGroup)
                If Not dsTabelas.Tables.Count = 0 Then
                    ' Assumes mp_parametros returns at least one row whenever the dataset has
                    ' tables.
                    If Not IsDBNull(dsTabelas.Tables("mp_parametros").Rows(0)("computador_sincronizacao")) Then
                        wn_codcomputador = dsTabelas.Tables("mp_parametros").Rows(0)("computador_sincronizacao")
                    End If
                    tbComputador = carrega_cadastro_padrao_int(wn_wregcliente, "computadores", "codigo", "codigo", wn_codcomputador)
                End If
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)
                dsTabelas = wcl.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCopos, tbWheres, tbJoins, tbOrder, tbGroup)
                If Not dsTabelas.Tables.Count = 0 Then
                    If Not IsDBNull(dsTabelas.Tables("mp_parametros").Rows(0)("computador_sincronizacao")) Then
                        wn_codcomputador = dsTabelas.Tables("mp_parametros").Rows(0)("computador_sincronizacao")
                    End If
                    tbComputador = wcl.carrega_cadastro_padrao_int(wn_wregcliente, "computadores", "codigo", "codigo", wn_codcomputador)
                End If
            End If

            fechar_aguardando()

            ' An empty dataset is the signal that the server query failed.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If IsDBNull(dsTabelas.Tables("mp_parametros").Rows(0)("cod_lojavirtual")) Then
                erro_comum("Loja Virtual padrão não configurada.")
                Return False
            End If

            MpstatuspedidoBindingSource.DataSource = dsTabelas.Tables("mp_statuspedido")
            MpcanalBindingSource.DataSource = dsTabelas.Tables("mp_canal")
            cmbStatus.EditValue = 1

            wn_campo_originalid = dsTabelas.Tables("mp_parametros").Rows(0)("campo_originalid")

            ' tbCanalAux mirrors mp_canal row for row, so row i of each table refers to the same
            ' channel. A null or blank nometabelasku falls back to "items".
            tbCanalAux.Columns.Clear()
            tbCanalAux.Columns.Add("descricaomp", GetType(String))
            tbCanalAux.Columns.Add("nometabelasku", GetType(String))
            Dim i As Integer
            For i = 0 To dsTabelas.Tables("mp_canal").Rows.Count - 1
                With dsTabelas.Tables("mp_canal").Rows(i)
                    tbCanalAux.Rows.Add()
                    tbCanalAux.Rows(i)("descricaomp") = .Item("descricaomp")
                    If IsDBNull(.Item("nometabelasku")) OrElse Trim(.Item("nometabelasku")) = "" Then
                        tbCanalAux.Rows(i)("nometabelasku") = "items"
                    Else
                        tbCanalAux.Rows(i)("nometabelasku") = .Item("nometabelasku")
                    End If
                End With
            Next

            criar_status_transferencia_multipla()

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Fills tbCorMultipla with codes 0 to 5, where each row index equals its code, and binds it as
    ''' the lookup for cormultipla. The columns are created on the first call, and later calls only
    ''' clear the rows.
    ''' </summary>
    Function criar_status_transferencia_multipla() As Boolean

        If tbCorMultipla.Columns.Count = 0 Then
            tbCorMultipla.Columns.Add("codigo", GetType(Integer))
            tbCorMultipla.Columns.Add("descricao", GetType(String))
        Else
            tbCorMultipla.Rows.Clear()
        End If

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(0)("codigo") = 0
        tbCorMultipla.Rows(0)("descricao") = "INDEFINIDO"

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(1)("codigo") = 1
        tbCorMultipla.Rows(1)("descricao") = "PROCESSO NÃO INICIADO"

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(2)("codigo") = 2
        tbCorMultipla.Rows(2)("descricao") = "PROCESSO INICIADO"

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(3)("codigo") = 3
        tbCorMultipla.Rows(3)("descricao") = "PROCESSO CONCLUÍDO"

        CormultiplaBindingSource.DataSource = tbCorMultipla

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(4)("codigo") = 4
        tbCorMultipla.Rows(4)("descricao") = "NECESSÁRIO INTERAÇÃO"

        tbCorMultipla.Rows.Add()
        tbCorMultipla.Rows(5)("codigo") = 5
        tbCorMultipla.Rows(5)("descricao") = "ERRO NA IDENTIFICAÇÃO"

        CormultiplaBindingSource.DataSource = tbCorMultipla

        Return True

    End Function

    ''' <summary>
    ''' Query type 3, with no order number, group or channel.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        carregar_pedidos(3, 0, 0, "")
    End Sub

    Private Sub cmdPendentes_Click(sender As Object, e As EventArgs) Handles cmdPendentes.Click
        carregar_pedidos(1, 0, 0, "")
    End Sub

    ''' <summary>
    ''' An order number of 0 is rejected with a message. Query type 2 loads that single order, and
    ''' an empty mp_pedido means the order was not found.
    ''' </summary>
    Private Sub cmdNumeroPedido_Click(sender As Object, e As EventArgs) Handles cmdNumeroPedido.Click
        If spPedido.Value = 0 Then
            mensagem("Atenção!", "Informe o Número do Pedido.")
            Exit Sub
        End If
        If carregar_pedidos(2, spPedido.Value, 0, "") = False Then
            Exit Sub
        End If
        If dsPedido.Tables("mp_pedido").Rows.Count = 0 Then
            mensagem("Atenção!", "Pedido não encontrado.")
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter runs the same search as cmdNumeroPedido, except that a 0 is ignored silently.
    ''' </summary>
    Private Sub spPedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spPedido.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If spPedido.Value = 0 Then
                Exit Sub
            End If
            If carregar_pedidos(2, spPedido.Value, 0, "") = False Then
                Exit Sub
            End If
            If dsPedido.Tables("mp_pedido").Rows.Count = 0 Then
                mensagem("Atenção!", "Pedido não encontrado.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collects the filters from the form and asks the server for dsPedido, the dataset that holds
    ''' the orders, their items, the stores and the item quantities. It then links the items to
    ''' their orders and rebinds all four binding sources. It returns False when the dataset is
    ''' empty or an exception occurs, and in both cases the error has already been shown.
    ''' </summary>
    Function carregar_pedidos(wn_tipoconsulta As Integer, wn_codpedido As Integer, wn_codgrupo As Integer, wc_descricaocanal As String) As Boolean

        Dim wd_inicio As Date = data12(dtInicio.DateTime)
        Dim wd_final As Date = data12(dtFinal.DateTime)

        ' Group codes 6 and 7 ignore the date pickers and always query today only.
        If wn_codgrupo = 6 Or wn_codgrupo = 7 Then
            wd_inicio = data12(Today)
            wd_final = data12(Today)
        End If

        Dim wn_status As Integer = 0
        ' The status combo is used only when option 1 is selected. Otherwise status 0 is sent.
        If optStatus.EditValue = 1 Then
            wn_status = cmbStatus.EditValue
        End If

        Dim wn_codcanal As Integer = 0

        ' The first mp_canal row whose descricao equals the given text supplies the channel code.
        ' For example, a description that matches row 2 sends that row's codigo, and no match
        ' leaves 0.
        If wc_descricaocanal <> "" Then
            Dim i As Integer
            For i = 0 To dsTabelas.Tables("mp_canal").Rows.Count - 1
                With dsTabelas.Tables("mp_canal").Rows(i)
                    If .Item("descricao") = wc_descricaocanal Then
                        wn_codcanal = .Item("codigo")
                        Exit For
                    End If
                End With
            Next
        End If

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsPedido = frmMP_CarregaPedidosOpcoes(wn_wregcliente, wn_tipoconsulta, wn_codpedido, wn_codgrupo, wd_inicio, wd_final, wn_status, 0, wn_codcanal)
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)
                dsPedido = wcl.frmMP_CarregaPedidosOpcoes(wn_wregcliente, wn_tipoconsulta, wn_codpedido, wn_codgrupo, wd_inicio, wd_final, wn_status, 0, wn_codcanal)
            End If

            fechar_aguardando()

            If dsPedido.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Because dsPedido is a new dataset on each call, the relation is added fresh each
            ' time. Every cod_pedido in mp_pedidoitem must exist in mp_pedido.codigo, or
            ' Relations.Add throws and the Catch returns False.
            dsPedido.Relations.Add("ItensPedido", dsPedido.Tables("mp_pedido").Columns("codigo"), dsPedido.Tables("mp_pedidoitem").Columns("cod_pedido"))

            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_pedido")
            BindingSource1.DataSource = dsPedido.Tables("mp_pedidoitem")
            LojaBindingSource.DataSource = dsPedido.Tables("loja")
            QtditenspedidoBindingSource.DataSource = dsPedido.Tables("mp_qtditens")

            ' The per-row status lookups run only when the marketplace is in advanced mode.
            If stMarketPlace.marketplaceavancado = True Then
                ajustar_status_transferencia_multipla(0)
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Passing 0 recomputes cormultipla for every order row. Any other value is used as a row index
    ''' into mp_pedido and recomputes only that row. Rows that are not multiple transfers keep the
    ''' cormultipla value they were loaded with.
    ''' </summary>
    Function ajustar_status_transferencia_multipla(wn_linhagrid As Integer) As Boolean

        'ESTA FUNÇÃO DEVE SER CARREGADA SOMENTE APÓS A TABELA mp_pedido ESTAR COM OS DADOS ATUALIZADOS, isto é, no carregamento da tabela ou após a atualização da tabela

        If wn_linhagrid = 0 Then
            Dim i As Integer
            For i = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
                With dsPedido.Tables("mp_pedido").Rows(i)
                    ' A multiple-transfer order in status 5 gets its code from the server. In any
                    ' other status it is set straight to 3 (PROCESSO CONCLUÍDO), with no server
                    ' call.
                    If .Item("transferenciamultipla") = True Then
                        If .Item("cod_status") = 5 Then
                            .Item("cormultipla") = retorna_status_transferencia_multipla(.Item("codigo"))
                        Else
                            .Item("cormultipla") = 3
                        End If
                    End If
                End With
            Next

        Else
            With dsPedido.Tables("mp_pedido").Rows(wn_linhagrid)
                If .Item("transferenciamultipla") = True Then
                    If .Item("cod_status") = 5 Then
                        .Item("cormultipla") = retorna_status_transferencia_multipla(.Item("codigo"))
                    Else
                        .Item("cormultipla") = 3
                    End If
                End If
            End With
        End If

        Return True

    End Function

    ''' <summary>
    ''' Asks the server for the multiple-transfer state of one order and returns the codigo from the
    ''' first row of the result.
    ''' </summary>
    Function retorna_status_transferencia_multipla(wn_codigopedido As Integer) As Integer

        'STATUS POSSÍVEIS PARA A TRANSFERENCIAMULTIPLA, status 5
        '0-INDEFINIDO
        '1-PROCESSO NÃO INICIADO
        '2-PROCESSO INICIADO
        '3-PROCESSO CONCLUÍDO
        '4-NECESSÁRIO INTERAÇÃO
        '5-ERRO NA IDENTIFICAÇÃO

        Dim codstatustransferenciamultipla As Integer = 0

        Try

            Dim tbMultipla As New DataTable

            Dim wl_retornoconsulta As Boolean = True

            ' The inner Try blocks catch only the query itself. Any failure there becomes code 5
            ' instead of reaching the caller.
            If wc_tipoacesso = "D" Then
                Try
                    tbMultipla = frmMP_Auto_StatusTransferenciaMultipla(wn_wregcliente, wn_codigopedido)
                Catch ex As Exception
                    wl_retornoconsulta = False
                End Try
            Else
                Dim wcl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcl = criar_obj_web(0)
                Try
                    tbMultipla = wcl.frmMP_Auto_StatusTransferenciaMultipla(wn_wregcliente, wn_codigopedido)
                Catch ex As Exception
                    wl_retornoconsulta = False
                End Try
            End If

            If wl_retornoconsulta = False Then
                codstatustransferenciamultipla = 5
            Else
                ' An empty table and a table with no rows are both treated like a failed query,
                ' giving 5 (ERRO NA IDENTIFICAÇÃO).
                If tb_Vazia(tbMultipla) = True Then
                    codstatustransferenciamultipla = 5
                Else
                    If tbMultipla.Rows.Count = 0 Then
                        codstatustransferenciamultipla = 5
                    Else
                        codstatustransferenciamultipla = tbMultipla.Rows(0)("codigo")
                    End If
                End If
            End If

        Catch ex As Exception
            ' The outer Catch covers errors outside the query, such as creating the web client or
            ' converting codigo. These also yield 5, so this function never throws to
            ' ajustar_status_transferencia_multipla.
            codstatustransferenciamultipla = 5
        End Try

        Return codstatustransferenciamultipla

    End Function

End Class
