' Finds customers for a coupon SMS campaign and sends each chosen one a coupon code by SMS. Each
' filter on the form has a checkbox that enables its lookup or its pair of dates. The search
' button turns the checked filters into codes and dates and asks the server for matching
' customers. The resulting tbClientes table is bound to two binding sources and is shared by the
' marking helpers, qtd_marcados and the send routine. That routine records a coupon for each
' marked row, sends the SMS and writes the outcome back into the row, so a row that has been
' handled is not picked again. tbMeses must be filled by popular_meses before posiciona_filtros
' runs, because posiciona_filtros reads tbMeses row 0.
Imports DevExpress.XtraEditors
Partial Public Class frmCDESC_GerarCupom
    Inherits XtraForm

    ''' <summary>
    ''' Fills tbMeses with twelve rows, codes 1 to 12 with month names. Columns are created only on
    ''' the first call; later calls just clear the rows, so calling it twice adds no duplicate
    ''' columns or rows. Always returns True.
    ''' </summary>
    Function popular_meses() As Boolean
        If tbMeses.Columns.Count = 0 Then
            tbMeses.Columns.Add("codigo", GetType(Integer))
            tbMeses.Columns.Add("descricao", GetType(String))
        Else
            tbMeses.Rows.Clear()
        End If

        ' Each Rows.Add appends a blank row that the next two lines reach by index. The indexes 0
        ' to 11 are correct only because the table is empty at this point.
        tbMeses.Rows.Add()
        tbMeses.Rows(0).Item("codigo") = 1
        tbMeses.Rows(0).Item("descricao") = "JANEIRO"
        tbMeses.Rows.Add()
        tbMeses.Rows(1).Item("codigo") = 2
        tbMeses.Rows(1).Item("descricao") = "FEVEREIRO"
        tbMeses.Rows.Add()
        tbMeses.Rows(2).Item("codigo") = 3
        tbMeses.Rows(2).Item("descricao") = "MARÇO"
        tbMeses.Rows.Add()
        tbMeses.Rows(3).Item("codigo") = 4
        tbMeses.Rows(3).Item("descricao") = "ABRIL"
        tbMeses.Rows.Add()
        tbMeses.Rows(4).Item("codigo") = 5
        tbMeses.Rows(4).Item("descricao") = "MAIO"
        tbMeses.Rows.Add()
        tbMeses.Rows(5).Item("codigo") = 6
        tbMeses.Rows(5).Item("descricao") = "JUNHO"
        tbMeses.Rows.Add()
        tbMeses.Rows(6).Item("codigo") = 7
        tbMeses.Rows(6).Item("descricao") = "JULHO"
        tbMeses.Rows.Add()
        tbMeses.Rows(7).Item("codigo") = 8
        tbMeses.Rows(7).Item("descricao") = "AGOSTO"
        tbMeses.Rows.Add()
        tbMeses.Rows(8).Item("codigo") = 9
        tbMeses.Rows(8).Item("descricao") = "SETEMBRO"
        tbMeses.Rows.Add()
        tbMeses.Rows(9).Item("codigo") = 10
        tbMeses.Rows(9).Item("descricao") = "OUTUBRO"
        tbMeses.Rows.Add()
        tbMeses.Rows(10).Item("codigo") = 11
        tbMeses.Rows(10).Item("descricao") = "NOVEMBRO"
        tbMeses.Rows.Add()
        tbMeses.Rows(11).Item("codigo") = 12
        tbMeses.Rows(11).Item("descricao") = "DEZEMBRO"

        Return True
    End Function

    ''' <summary>
    ''' Resets the filters so that only the person filter is checked and enabled. Every lookup is
    ''' preset to the codigo of the first row of its table, and every date pair gets primeiro_dia
    ''' and ultimo_dia of Today. Each named table in dsTabelas, and tbMeses, must have at least one
    ''' row, or Rows(0) throws. Enabled is set explicitly as well, because CheckedChanged fires only
    ''' when Checked actually changes value, so the handlers alone might leave an editor in the
    ''' wrong state.
    ''' </summary>
    Function posiciona_filtros() As Boolean
        rPessoa.Checked = True
        cPessoa.Enabled = True
        cPessoa.EditValue = dsTabelas.Tables("clientes_pessoa").Rows(0).Item("codigo")

        rSexo.Checked = False
        cSexo.Enabled = False
        cSexo.EditValue = dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")

        rEcivil.Checked = False
        cEcivil.Enabled = False
        cEcivil.EditValue = dsTabelas.Tables("clientes_ecivil").Rows(0).Item("codigo")

        rMes.Checked = False
        cMes.Enabled = False
        cMes.EditValue = tbMeses.Rows(0).Item("codigo")

        rGrupo1.Checked = False
        cGrupo1.Enabled = False
        cGrupo1.EditValue = dsTabelas.Tables("clientes_grupo1").Rows(0).Item("codigo")

        rGrupo2.Checked = False
        cGrupo2.Enabled = False
        cGrupo2.EditValue = dsTabelas.Tables("clientes_grupo2").Rows(0).Item("codigo")

        rCompra.Checked = False
        dtInicioCompra.Enabled = False
        dtFinalCompra.Enabled = False
        dtInicioCompra.DateTime = primeiro_dia(Today)
        dtFinalCompra.DateTime = ultimo_dia(Today)

        rSemCompra.Checked = False
        dtInicioSemCompra.Enabled = False
        dtFinalSemCompra.Enabled = False
        dtInicioSemCompra.DateTime = primeiro_dia(Today)
        dtFinalSemCompra.DateTime = ultimo_dia(Today)

        rReCompra.Checked = False
        dtInicioReCompra.Enabled = False
        dtFinalReCompra.Enabled = False
        dtInicioReCompra.DateTime = primeiro_dia(Today)
        dtFinalReCompra.DateTime = ultimo_dia(Today)

        rMarca.Checked = False
        cMarca.Enabled = False
        cMarca.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")

        rGenero.Checked = False
        cGenero.Enabled = False
        cGenero.EditValue = dsTabelas.Tables("genero").Rows(0).Item("codigo")

        rCategoria.Checked = False
        cCategoria.Enabled = False
        cCategoria.EditValue = dsTabelas.Tables("categoria").Rows(0).Item("codigo")

        rTamanho.Checked = False
        cTamanho.Enabled = False
        cTamanho.EditValue = dsTabelas.Tables("tamanho").Rows(0).Item("codigo")

        rLoja.Checked = False
        cLoja.Enabled = False
        cLoja.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")

        rCadastro.Checked = False
        dtInicioCadastro.Enabled = False
        dtFinalCadastro.Enabled = False
        dtInicioCadastro.DateTime = primeiro_dia(Today)
        dtFinalCadastro.DateTime = ultimo_dia(Today)

        Return True
    End Function

    ''' <summary>
    ''' Copies a checkbox state onto a lookup's Enabled, so the result is the same as cCombo.Enabled
    ''' = wl_val. Always returns True. The date-range filters have their own handlers because each
    ''' of them enables two editors.
    ''' </summary>
    Function habilita_desabilita_check(wl_val As Boolean, cCombo As LookUpEdit) As Boolean
        If wl_val Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Each single-lookup handler pairs one checkbox with its lookup. If a pair were mismatched,
    ''' ticking a box would toggle another filter's editor.
    ''' </summary>
    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    Private Sub rSexo_CheckedChanged(sender As Object, e As EventArgs) Handles rSexo.CheckedChanged
        habilita_desabilita_check(rSexo.Checked, cSexo)
    End Sub

    Private Sub rEcivil_CheckedChanged(sender As Object, e As EventArgs) Handles rEcivil.CheckedChanged
        habilita_desabilita_check(rEcivil.Checked, cEcivil)
    End Sub

    Private Sub rMes_CheckedChanged(sender As Object, e As EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)
    End Sub

    Private Sub rGrupo1_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo1.CheckedChanged
        habilita_desabilita_check(rGrupo1.Checked, cGrupo1)
    End Sub

    Private Sub rGrupo2_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo2.CheckedChanged
        habilita_desabilita_check(rGrupo2.Checked, cGrupo2)
    End Sub

    ''' <summary>
    ''' Enables or disables the start and end dates together, so a range can never be half editable.
    ''' </summary>
    Private Sub rCompra_CheckedChanged(sender As Object, e As EventArgs) Handles rCompra.CheckedChanged
        If rCompra.Checked Then
            dtInicioCompra.Enabled = True
            dtFinalCompra.Enabled = True
        Else
            dtInicioCompra.Enabled = False
            dtFinalCompra.Enabled = False
        End If
    End Sub

    Private Sub rSemCompra_CheckedChanged(sender As Object, e As EventArgs) Handles rSemCompra.CheckedChanged
        If rSemCompra.Checked Then
            dtInicioSemCompra.Enabled = True
            dtFinalSemCompra.Enabled = True
        Else
            dtInicioSemCompra.Enabled = False
            dtFinalSemCompra.Enabled = False
        End If
    End Sub

    Private Sub rReCompra_CheckedChanged(sender As Object, e As EventArgs) Handles rReCompra.CheckedChanged
        If rReCompra.Checked Then
            dtInicioReCompra.Enabled = True
            dtFinalReCompra.Enabled = True
        Else
            dtInicioReCompra.Enabled = False
            dtFinalReCompra.Enabled = False
        End If
    End Sub

    Private Sub rMarca_CheckedChanged(sender As Object, e As EventArgs) Handles rMarca.CheckedChanged
        habilita_desabilita_check(rMarca.Checked, cMarca)
    End Sub

    Private Sub rGenero_CheckedChanged(sender As Object, e As EventArgs) Handles rGenero.CheckedChanged
        habilita_desabilita_check(rGenero.Checked, cGenero)
    End Sub

    Private Sub rCategoria_CheckedChanged(sender As Object, e As EventArgs) Handles rCategoria.CheckedChanged
        habilita_desabilita_check(rCategoria.Checked, cCategoria)
    End Sub

    Private Sub rTamanho_CheckedChanged(sender As Object, e As EventArgs) Handles rTamanho.CheckedChanged
        habilita_desabilita_check(rTamanho.Checked, cTamanho)
    End Sub

    Private Sub rLoja_CheckedChanged(sender As Object, e As EventArgs) Handles rLoja.CheckedChanged
        habilita_desabilita_check(rLoja.Checked, cLoja)
    End Sub

    Private Sub rCadastro_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro.CheckedChanged
        If rCadastro.Checked Then
            dtInicioCadastro.Enabled = True
            dtFinalCadastro.Enabled = True
        Else
            dtInicioCadastro.Enabled = False
            dtFinalCadastro.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Collects the checked filters and loads the matching customers into tbClientes. An unchecked
    ''' filter sends 0 for its code or flag, and its dates stay at Today. The date ranges use a flag
    ''' of 1 in place of a lookup code.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wn_codcliente As Integer = 0
        Dim wn_codsexo As Integer = 0
        Dim wn_codecivil As Integer = 0
        Dim wn_codmes As Integer = 0
        Dim wc_vmes As String = ""
        Dim wn_codgrupo1 As Integer = 0
        Dim wn_codgrupo2 As Integer = 0
        Dim wl_semcupomvalido As Boolean = False
        Dim wn_codcompra As Integer = 0
        Dim wn_codsemcompra As Integer = 0
        Dim wn_codrecompra As Integer = 0
        Dim wn_codmarca As Integer = 0
        Dim wn_codgenero As Integer = 0
        Dim wn_codcategoria As Integer = 0
        Dim wn_codtamanho As Integer = 0
        Dim wd_inicompra As Date = Today
        Dim wd_fincompra As Date = Today
        Dim wd_inisemcompra As Date = Today
        Dim wd_finsemcompra As Date = Today
        Dim wd_inirecompra As Date = Today
        Dim wd_finrecompra As Date = Today
        Dim wn_codcadastro As Integer = 0
        Dim wd_inicadastro As Date = Today
        Dim wd_fincadastro As Date = Today
        Dim wn_codloja As Integer = 0

        If rPessoa.Checked Then
            ' EditValue is an Object assigned to Integer through VB's implicit conversion. A value
            ' of Nothing becomes 0, the same as an unchecked filter.
            wn_codcliente = cPessoa.EditValue
        End If

        If rSexo.Checked Then
            wn_codsexo = cSexo.EditValue
        End If

        If rEcivil.Checked Then
            wn_codecivil = cEcivil.EditValue
        End If

        If rMes.Checked Then
            ' The month is sent twice: as a number, and as the text strzeron builds from it with
            ' width 2.
            wn_codmes = cMes.EditValue
            wc_vmes = strzeron(cMes.EditValue, 2)
        End If

        If rGrupo1.Checked Then
            wn_codgrupo1 = cGrupo1.EditValue
        End If

        If rGrupo2.Checked Then
            wn_codgrupo2 = cGrupo2.EditValue
        End If

        If rCompra.Checked Then
            wn_codcompra = 1
            wd_inicompra = data_sem_hora(dtInicioCompra.DateTime)
            wd_fincompra = data_sem_hora(dtFinalCompra.DateTime)
        End If

        If rSemCompra.Checked Then
            wn_codsemcompra = 1
            wd_inisemcompra = data_sem_hora(dtInicioSemCompra.DateTime)
            wd_finsemcompra = data_sem_hora(dtFinalSemCompra.DateTime)
        End If

        If rReCompra.Checked Then
            wn_codrecompra = 1
            wd_inirecompra = data_sem_hora(dtInicioReCompra.DateTime)
            wd_finrecompra = data_sem_hora(dtFinalReCompra.DateTime)
        End If

        If rMarca.Checked Then
            wn_codmarca = cMarca.EditValue
        End If

        If rGenero.Checked Then
            wn_codgenero = cGenero.EditValue
        End If

        If rCategoria.Checked Then
            wn_codcategoria = cCategoria.EditValue
        End If

        If rTamanho.Checked Then
            wn_codtamanho = cTamanho.EditValue
        End If

        ' The valid-coupon exclusion is a plain Boolean checkbox with no editor to enable.
        If rSemCupomValido.Checked Then
            wl_semcupomvalido = True
        End If

        If rCadastro.Checked Then
            wn_codcadastro = 1
            wd_inicadastro = data_sem_hora(dtInicioCadastro.DateTime)
            wd_fincadastro = data_sem_hora(dtFinalCadastro.DateTime)
        End If

        If rLoja.Checked Then
            wn_codloja = cLoja.EditValue
        End If

        ' Clears the old results first, so the grid, which is still bound to that table, shows
        ' nothing while the call runs or if it fails.
        tbClientes.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls the in-process WebServiceLocal. Any other type calls the SOAP
            ' client returned by criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' Both branches pass the same 26 arguments in the same order. That order is not
                ' the order the variables are declared in: loja, then sem compra, then recompra
                ' come last. Any change must match the service signature position by position.
                tbClientes = WebServiceLocal.CDESC_GerarCupom(wn_wregcliente, wn_codcliente, wn_codsexo, wn_codecivil, wn_codmes, wc_vmes,
                                                              wn_codgrupo1, wn_codgrupo2, wl_semcupomvalido, wn_codcompra, wn_codmarca,
                                                              wn_codgenero, wn_codcategoria, wn_codtamanho, wd_inicompra, wd_fincompra,
                                                              wn_codcadastro, wd_inicadastro, wd_fincadastro, wn_codloja, wn_codsemcompra,
                                                              wd_inisemcompra, wd_finsemcompra, wn_codrecompra, wd_inirecompra, wd_finrecompra)
            Else
                Dim servicos As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicos = criar_obj_web(0)
                tbClientes = servicos.CDESC_GerarCupom(wn_wregcliente, wn_codcliente, wn_codsexo, wn_codecivil, wn_codmes, wc_vmes,
                                                       wn_codgrupo1, wn_codgrupo2, wl_semcupomvalido, wn_codcompra, wn_codmarca,
                                                       wn_codgenero, wn_codcategoria, wn_codtamanho, wd_inicompra, wd_fincompra,
                                                       wn_codcadastro, wd_inicadastro, wd_fincadastro, wn_codloja, wn_codsemcompra,
                                                       wd_inisemcompra, wd_finsemcompra, wn_codrecompra, wd_inirecompra, wd_finrecompra)
            End If

            ' The wait indicator is closed both here and in the Catch, so it never stays open
            ' after an exception.
            fechar_aguardando()

            ' On an empty result the routine exits without rebinding, so the binding sources keep
            ' showing the cleared table.
            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' Both binding sources share one table, so a row marked in either grid is what
            ' qtd_marcados and the send loop see.
            ClientesBindingSource.DataSource = tbClientes
            GerarcreditoBindingSource.DataSource = tbClientes
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads every customer whose filtroextra bit is True, ordered by nome. The query is described
    ''' through the tabelas_SELECT_ helpers instead of the filter form. Unlike the search button, an
    ''' empty result is still bound and the function returns True. It returns False only when an
    ''' exception is caught.
    ''' </summary>
    Function filtro_extra_massa_zenmetec() As Boolean
        ' Six tables, named after SQL clauses, are prepared by tabelas_SELECT_criar and then
        ' filled by the insert helpers below.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim juncao As New DataTable("join")
        Dim filtro As New DataTable("where")
        Dim ordens As New DataTable("order")
        Dim agrupar As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, juncao, filtro, ordens, agrupar)

        tabelas_SELECT_inserirtabela(tabelas, "clientes", "clientes", 0)

        tabelas_SELECT_inserircampos(campos, "clientes", "clientes.nome")
        tabelas_SELECT_inserircampos(campos, "clientes", "clientes.fonecelular")
        ' The aliases codcliente and cod_lojacb are the column names the send loop reads, so the
        ' result can feed that loop unchanged.
        tabelas_SELECT_inserircampos(campos, "clientes", "clientes.codigo as codcliente")
        tabelas_SELECT_inserircampos(campos, "clientes", "clientes.cod_lojacadastro as cod_lojacb")
        ' These four constant columns give each row an empty retorno, mensagem and errodetalhe and
        ' an unticked ok. Those are the columns the marking and sending code expects.
        tabelas_SELECT_inserircampos(campos, "clientes", "cast('' as varchar) as retorno")
        tabelas_SELECT_inserircampos(campos, "clientes", "cast('' as varchar) as mensagem")
        tabelas_SELECT_inserircampos(campos, "clientes", "cast('' as varchar) as errodetalhe")
        tabelas_SELECT_inserircampos(campos, "clientes", "cast(0 as bit) as ok")

        ' Adds one condition: the Bit column filtroextra compared with "=" to True.
        tabelas_SELECT_inserirwhere(filtro, "clientes", "filtroextra", "Bit", 0, Today, "", 0, True, "=")

        tabelas_SELECT_inserirorder(ordens, "clientes", "nome")

        tbClientes.Rows.Clear()

        Try
            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, filtro, juncao, ordens, agrupar)
            Else
                Dim servicos As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicos = criar_obj_web(0)
                tbClientes = servicos.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, filtro, juncao, ordens, agrupar)
            End If

            fechar_aguardando()

            ' No Exit here, so the empty table is still bound below.
            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
            End If

            ClientesBindingSource.DataSource = tbClientes
            GerarcreditoBindingSource.DataSource = tbClientes

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the coupon SMS to the marked rows. PostEditor first commits a pending grid edit, so a
    ''' checkbox just clicked is counted.
    ''' </summary>
    Private Sub navEnviarSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviarSMS.LinkClicked
        If tbClientes.Rows.Count = 0 Then
            Exit Sub
        End If
        GridView2.PostEditor()

        ' qtd_marcados also unticks rows that already have a retorno, so only rows not yet handled
        ' remain marked.
        Dim wn_qtdmarcados As Integer = qtd_marcados()
        If wn_qtdmarcados = 0 Then
            mensagem("Atenção!", "Marque os registros para envio de SMS.")
            Exit Sub
        End If

        ' Example with wn_creditos 50 and wn_creditosextras 20. 40 marked needs no extra. 60
        ' marked gives qtdsmsextra 10 and opens the authorization dialog. 80 marked is refused.
        ' confirmasmsextra is set to False before the dialog, so closing it without confirming
        ' cancels the send.
        stSMS.qtdsmsextra = 0
        If wn_qtdmarcados <= wn_creditos Then
            stSMS.qtdsmsextra = 0
        ElseIf wn_qtdmarcados <= wn_creditos + wn_creditosextras Then
            stSMS.qtdsmsextra = wn_qtdmarcados - wn_creditos
            stSMS.confirmasmsextra = False
            frmCB_AutorizaSMSExtra.ShowDialog()
            If stSMS.confirmasmsextra = False Then
                Exit Sub
            End If
        Else
            mensagem("Atenção!", "Não existe limite de créditos de SMS para enviar as mensagens.")
            Exit Sub
        End If

        ' Same handshake with the coupon list: confirma is reset first, and the run stops unless
        ' the dialog sets it. The stCashBack fields read below are taken after this dialog closes.
        stCashBack.confirma = False
        stCashBack.selecionacupom = True
        frmCDESC_ListaCupom.ShowDialog()

        If stCashBack.confirma = False Then
            Exit Sub
        End If

        ' "n0" formats the count with group separators and no decimals, following the current
        ' culture.
        Dim wc_confirma As String = "Confirma envio de " + Format(wn_qtdmarcados, "n0") + " SMS ?"

        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            ' For the VELMEREX user, option 2 turns off sending or recording. With both turned off,
            ' the loop would do nothing, so the run is rejected before confirmation.
            If optEnvioVelmerex.EditValue = 2 And optGravarRegistro.EditValue = 2 Then
                mensagem("Atenção!", "As mensagens devem ser enviadas ou gravadas.")
                Exit Sub
            End If
        End If

        If Not confirma("Enviar", wc_confirma) Then
            Exit Sub
        End If

        Dim wn_wd_percdesc As Integer = stCashBack.percentualcupom
        Dim wn_validademsg As Integer = stCashBack.codigomensagem
        ' Finds the texto of the chosen message code in cb_tipomensagem; it is used as the message
        ' template for every row.
        Dim wc_descmsg As String = find_dataset(dsTabelas.Tables("cb_tipomensagem"), "codigo", "texto", stCashBack.codigomensagem)

        Dim wn_x As Integer
        Dim wn_validadecupom As Integer = stCashBack.validadecupom
        Dim wc_codcupom As String = ""
        Dim wc_retorno As String = ""
        Dim wn_retornogcf As Integer
        Dim wn_valorcompraminimacupom As Single = 0

        ' SMS credentials and the local-send flag come from the first row of cb_parametros, so
        ' that row must exist.
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0).Item("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0).Item("senha")

        Dim wl_enviosmslocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0).Item("enviosmslocal")

        ' Both steps default to on. Only the special user description checked below can switch
        ' either off, by choosing option value 2.
        Dim wl_enviasms As Boolean = True
        Dim wl_gravarcupom As Boolean = True

        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            If optEnvioVelmerex.EditValue = 2 Then
                wl_enviasms = False
            End If
            If optGravarRegistro.EditValue = 2 Then
                wl_gravarcupom = False
            End If
        End If

        ' Handles only rows that are ticked and have an empty retorno. Writing a retorno on a row
        ' keeps it from being processed again by a later click.
        For wn_x = 0 To tbClientes.Rows.Count - 1
            With tbClientes.Rows(wn_x)
                If .Item("ok") = True And .Item("retorno") = "" Then
                    ' Each row gets its own random code from gerar_randomico_cashback, even when
                    ' recording is off.
                    wc_codcupom = gerar_randomico_cashback()

                    If wl_gravarcupom Then
                        wn_retornogcf = gravar_cupom_desconto(.Item("codcliente"), wc_codcupom, .Item("fonecelular"), wn_wd_percdesc, stCashBack.codtipocashcupom, wn_validademsg, wn_validadecupom, .Item("cod_lojacb"), stCashBack.codigocupom)
                    Else
                        wn_retornogcf = -1
                    End If

                    ' Zero means recording the coupon failed and the row is marked "YYY". -1 means
                    ' recording was switched off for an VELMEREX run. Any other value is the
                    ' recorded coupon's key, which is needed to delete it again.
                    If wn_retornogcf <> 0 Then
                        If wl_enviasms Then
                            wn_valorcompraminimacupom = 0
                            ' Only coupon type 3 carries a minimum purchase, looked up as
                            ' compraminima of the chosen cupom in cb_cupomdesconto. Every other
                            ' type passes 0.
                            If stCashBack.codtipocashcupom = 3 Then
                                'Calcular compra minima
                                wn_valorcompraminimacupom = find_dataset_dec(dsTabelas.Tables("cb_cupomdesconto"), "codigo", "compraminima", stCashBack.codigocupom)
                            End If
                            stSMS.mensagem = gerar_mensagem_sms_cashback(wc_descmsg, .Item("nome"), wd_validaderetornadaservidor, wn_wd_percdesc, wc_codcupom, stCashBack.codtipocashcupom, 0, 1, wn_valorcompraminimacupom, Today)
                            stSMS.fone = .Item("fonecelular")
                            wc_retorno = enviarSMS(wl_enviosmslocal)
                            ' A result starting with "XXX" keeps its full text in errodetalhe,
                            ' while retorno and mensagem are shortened to "XXX". Any other result
                            ' clears errodetalhe.
                            If Mid(wc_retorno, 1, 3) = "XXX" Then
                                .Item("errodetalhe") = wc_retorno
                                wc_retorno = "XXX"
                            Else
                                .Item("errodetalhe") = ""
                            End If
                            .Item("retorno") = wc_retorno
                            .Item("mensagem") = wc_retorno
                            ' Any result other than "000" deletes the coupon just recorded, so no
                            ' coupon is left for a customer who did not get the SMS. When
                            ' recording was switched off there is nothing to delete.
                            If wc_retorno <> "000" Then
                                If wn_retornogcf <> -1 Then
                                    apagar_cupom_desconto(wn_retornogcf, .Item("codcliente"))
                                End If
                            End If
                        Else
                            wc_retorno = "000"
                        End If
                    Else
                        ' "YYY" makes retorno non-empty, so the failed row is unticked by
                        ' qtd_marcados and is not retried.
                        .Item("retorno") = "YYY"
                        .Item("mensagem") = "YYY"
                    End If
                End If
            End With
        Next

        ' carregar_qtd_sms runs after the loop. If it returns False, the form disposes itself.
        If carregar_qtd_sms() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Ticks every row whose retorno is empty.
    ''' </summary>
    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        marcar_desmarcar(True, 0)
    End Sub

    ''' <summary>
    ''' Ticks the next 100 unticked rows whose retorno is empty.
    ''' </summary>
    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        marcar_desmarcar(True, 100)
    End Sub

    ''' <summary>
    ''' Unticks every row, including rows that were already handled.
    ''' </summary>
    Private Sub NavBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        marcar_desmarcar(False, 0)
    End Sub

    ''' <summary>
    ''' Ticks or unticks rows of tbClientes. A wn_qtd of 0 applies the change to every row. Any
    ''' other value stops after wn_qtd rows have actually changed. Ticking always skips rows with a
    ''' non-empty retorno. Example: 250 fresh rows with the first 30 ticked; a call with True and
    ''' 100 passes rows 0 to 29 and ticks rows 30 to 129. Returns False only when the table is
    ''' empty.
    ''' </summary>
    Public Function marcar_desmarcar(wl_status As Boolean, wn_qtd As Integer) As Boolean
        If tbClientes.Rows.Count = 0 Then
            Return False
        End If

        Dim wn_x As Integer
        Dim wn_qtdfor As Integer = 0

        For wn_x = 0 To tbClientes.Rows.Count - 1
            With tbClientes.Rows(wn_x)
                If wn_qtd = 0 Then
                    If wl_status Then
                        If .Item("retorno") = "" Then
                            .Item("ok") = wl_status
                        End If
                    Else
                        .Item("ok") = wl_status
                    End If
                Else
                    ' Rows already in the target state are passed without counting, so the count
                    ' measures real changes.
                    If .Item("ok") <> wl_status Then
                        If wl_status Then
                            If .Item("retorno") = "" Then
                                .Item("ok") = wl_status
                                wn_qtdfor = wn_qtdfor + 1
                            End If
                        Else
                            .Item("ok") = wl_status
                            wn_qtdfor = wn_qtdfor + 1
                        End If

                        ' This check sits inside the changed branch, so skipped rows never end the
                        ' loop early.
                        If wn_qtdfor >= wn_qtd Then
                            Exit For
                        End If
                    End If
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Counts the rows that are ticked and still have an empty retorno. On the way it unticks rows
    ''' that were ticked but already have a retorno. Example: 5 ticked rows, 2 of them with retorno
    ''' "000", returns 3 and leaves those 2 unticked. The send routine relies on this to avoid
    ''' sending to a row twice.
    ''' </summary>
    Public Function qtd_marcados() As Integer
        Dim wn_x As Integer
        Dim wn_marcado As Integer = 0

        For wn_x = 0 To tbClientes.Rows.Count - 1
            With tbClientes.Rows(wn_x)
                If .Item("ok") = True And .Item("retorno") <> "" Then
                    .Item("ok") = False
                End If

                If .Item("ok") = True Then
                    wn_marcado = wn_marcado + 1
                End If
            End With
        Next

        Return wn_marcado
    End Function

End Class
