' Handles the navigation bar links of the note entry form: saving the note header with its
' instalments, adding instalments through a dialog, deleting one, the open or all instalments,
' clearing an instalment's account and cancelling. Saving checks the fields, recomputes the
' totals, then builds tables for the header, for new, changed and removed instalments and for the
' linked orders, by comparing tbTitulo with the tbTituloCompara snapshot. It sends them in one
' call, either to WebServiceLocal or to the SOAP client. On success it mirrors the header into
' frmNotas.tbCPNota and sets stPagarNota.confirma. The deletion handlers edit tbTitulo in memory
' and call recalcula_valor_total, so nothing reaches the server until Save.
Imports DevExpress.XtraNavBar

Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

#Region "NAVBAR "

    ''' <summary>
    ''' Builds every table from the form's current state and sends them in a single service call, so
    ''' a save that fails changes nothing locally. The form closes only after the service reports
    ''' success.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' Salva o cabeçalho e as parcelas

        Dim salva_cabecalho As Boolean = True
        Dim salva_titulo As Boolean = True
        Dim salva_pedido As Boolean = True
        ' x and y are shared loop counters, reused by every loop below.
        Dim x As Integer
        Dim y As Integer
        Dim teste1 As Boolean
        ' Becomes True when an instalment with cod_status 2, shown to the user as settled, has its
        ' account changed. The save then stops before contacting the server.
        Dim alterou_cc_pago As Boolean = False
        If salva_cabecalho = True Or salva_titulo = True Or salva_pedido = True Then ' Verifica alguma coisa para salvar

            ' CONSISTE CAMPOS

            If consiste_campos() = False Then Exit Sub

            ' Must run before the CalcEdit values are copied into the header, so the gross,
            ' discount and net values agree with the current instalments.
            recalcula_valor_total() ' Antes de salvar o título, verifica se o valor bruto está batendo 

            ' TABELAS 

            'Verifica se o lançamento é mensal
            Dim wn_meses As Integer = Rotinas.find_dataset(tbSelecionaGrupo, "codigo", "incidencia", SearchLookUpEdit1.EditValue) ' Verifica se é para lançar mensal

            Dim wd_data_mensal As Date

            ' Header table sent to the service. It only ever holds one row, at index 0.
            Dim tbSalvaCabecalho As New DataTable("cabecalho")
            tbSalvaCabecalho.Columns.Add("nota", GetType(String))
            tbSalvaCabecalho.Columns.Add("cod_ccusto", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("cod_fornecedor", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("cod_grupo", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("cod_subgrupo", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("dtemissao", GetType(Date))
            tbSalvaCabecalho.Columns.Add("vlbruto", GetType(Single))
            tbSalvaCabecalho.Columns.Add("vldesconto", GetType(Single))
            tbSalvaCabecalho.Columns.Add("vlliquido", GetType(Single))
            tbSalvaCabecalho.Columns.Add("cod_pedido", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("cod_usuario", GetType(Integer))
            tbSalvaCabecalho.Columns.Add("automatico", GetType(String))
            tbSalvaCabecalho.Columns.Add("obs", GetType(String))
            tbSalvaCabecalho.Columns.Add("chaveacesso", GetType(String))
            tbSalvaCabecalho.Columns.Add("chavecnpj", GetType(String))
            tbSalvaCabecalho.Columns.Add("descricaoextrato", GetType(String))

            ' New instalments. There is no codigo column, because only rows whose codigo is 0 in
            ' tbTitulo are copied here.
            Dim tbTituloIncluir As New DataTable("tituloincluir")
            tbTituloIncluir.Columns.Add("nparcela", GetType(Integer))
            tbTituloIncluir.Columns.Add("titulo", GetType(String))
            tbTituloIncluir.Columns.Add("cod_local", GetType(Integer))
            tbTituloIncluir.Columns.Add("extra", GetType(String))
            tbTituloIncluir.Columns.Add("dtvencimento", GetType(Date))
            tbTituloIncluir.Columns.Add("vloriginal", GetType(Single))
            tbTituloIncluir.Columns.Add("vldesconto", GetType(Single))
            tbTituloIncluir.Columns.Add("vljuros", GetType(Single))
            tbTituloIncluir.Columns.Add("documento", GetType(String))
            tbTituloIncluir.Columns.Add("cod_cc", GetType(Integer))
            tbTituloIncluir.Columns.Add("dtincidencia", GetType(Date))

            ' Changed instalments carry their codigo so the service can find the existing record.
            Dim tbTituloAlterar As New DataTable("tituloalterar")
            tbTituloAlterar.Columns.Add("codigo", GetType(Integer))
            tbTituloAlterar.Columns.Add("nparcela", GetType(Integer))
            tbTituloAlterar.Columns.Add("titulo", GetType(String))
            tbTituloAlterar.Columns.Add("cod_local", GetType(Integer))
            tbTituloAlterar.Columns.Add("extra", GetType(String))
            tbTituloAlterar.Columns.Add("dtvencimento", GetType(Date))
            tbTituloAlterar.Columns.Add("vloriginal", GetType(Decimal))
            tbTituloAlterar.Columns.Add("vldesconto", GetType(Decimal))
            tbTituloAlterar.Columns.Add("vljuros", GetType(Decimal))
            tbTituloAlterar.Columns.Add("documento", GetType(String))
            tbTituloAlterar.Columns.Add("cod_cc", GetType(Integer))
            tbTituloAlterar.Columns.Add("dtincidencia", GetType(Date))


            ' Removed instalments need only their codigo.
            Dim tbTituloExcluir As New DataTable("tituloexcluir")
            tbTituloExcluir.Columns.Add("codigo", GetType(Integer))

            ' Every linked order, sent even when there is a single one and it is also written to
            ' the header.
            Dim tbSalvaPedido As New DataTable("pedido")
            tbSalvaPedido.Columns.Add("cod_pedido", GetType(Integer))

            ' INSERE NO DATATABLE o CABEÇALHO
            If salva_cabecalho Then
                ' Rows.Add() with no arguments creates an empty row that the With block then
                ' fills.
                tbSalvaCabecalho.Rows.Add()

                With tbSalvaCabecalho.Rows(0)
                    .Item("nota") = Trim(TextEdit1.Text)
                    .Item("cod_ccusto") = LookUpEdit1.EditValue
                    .Item("cod_fornecedor") = stPagarNota.codigofornecedor
                    .Item("cod_grupo") = Rotinas.find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue) ' Verifica o Grupo
                    .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                    .Item("dtemissao") = DateEdit1.DateTime

                    .Item("vlbruto") = CalcEdit1.EditValue
                    .Item("vldesconto") = CalcEdit2.EditValue
                    .Item("vlliquido") = CalcEdit3.EditValue
                    ' With exactly one order its code goes in the header. With none or several the
                    ' header gets DBNull and the list travels only in tbSalvaPedido.
                    If tbListaPedido.Rows.Count = 1 Then
                        .Item("cod_pedido") = tbListaPedido.Rows(0)("cod_pedido") ' Quando o pedido for único, lançar o código no cabeçalho para facilitar
                    Else
                        .Item("cod_pedido") = DBNull.Value
                    End If
                    .Item("cod_usuario") = stUsuario.codigo
                    .Item("automatico") = RadioGroup1.EditValue
                    .Item("obs") = Trim(MemoEdit1.Text)
                    .Item("chaveacesso") = txtChaveAcesso.Text

                    ' A null CNPJ selection is stored as 0 in this string column, not as DBNull.
                    If IsDBNull(cmbCNPJ.EditValue) Then
                        .Item("chavecnpj") = 0
                    Else
                        .Item("chavecnpj") = cmbCNPJ.EditValue
                    End If
                    ' The statement description is always sent empty.
                    .Item("descricaoextrato") = ""
                End With
            End If

            ' LANÇAMENTO MENSAL

            If salva_titulo = True Then
                'INSERE NO DATATABLE AS PARCELAS NOVAS
                For x = 0 To tbTitulo.Rows.Count - 1 ' Varre para salvar novas parcelas do TBTITULO
                    ' A codigo of 0 marks an instalment that has never been saved.
                    If tbTitulo.Rows(x)("codigo") = 0 Then ' Somente se for uma parcela nova
                        tbTituloIncluir.Rows.Add()
                        With tbTituloIncluir.Rows(tbTituloIncluir.Rows.Count - 1)
                            .Item("titulo") = tbTitulo.Rows(x)("titulo")
                            .Item("nparcela") = tbTitulo.Rows(x)("nparcela")
                            .Item("cod_local") = tbTitulo.Rows(x)("cod_local")
                            .Item("extra") = tbTitulo.Rows(x)("extra")
                            .Item("dtvencimento") = tbTitulo.Rows(x)("dtvencimento")
                            .Item("vloriginal") = tbTitulo.Rows(x)("vloriginal")
                            .Item("vldesconto") = tbTitulo.Rows(x)("vldesconto")
                            .Item("vljuros") = tbTitulo.Rows(x)("vljuros")
                            .Item("documento") = tbTitulo.Rows(x)("documento")
                            ' A null account is sent as 0, here and in the changed table.
                            If IsDBNull(tbTitulo.Rows(x)("cod_cc")) Then
                                .Item("cod_cc") = 0
                            Else
                                .Item("cod_cc") = tbTitulo.Rows(x)("cod_cc")
                            End If
                            ' Same incidence rule as above. A subgroup with wn_meses 2 makes the
                            ' incidence date two months after the due date.
                            If wn_meses = 0 Then
                                .Item("dtincidencia") = tbTitulo.Rows(x)("dtvencimento")
                            Else
                                wd_data_mensal = tbTitulo.Rows(x)("dtvencimento")
                                wd_data_mensal = wd_data_mensal.AddMonths(wn_meses)
                                .Item("dtincidencia") = wd_data_mensal
                            End If
                        End With
                    End If
                Next

                'INSERE NO DATATABLE AS PARCELAS PARA ALTERAR
                Dim salvannpa As Boolean
                Dim cod_cc1 As Integer
                Dim cod_cc2 As Integer
                ' Nested scan: each snapshot row is matched by codigo against every current row. A
                ' matched row is queued as changed only if some compared field differs. New rows
                ' (codigo 0) never enter this table.
                For x = 0 To tbTituloCompara.Rows.Count - 1
                    salvannpa = False
                    For y = 0 To tbTitulo.Rows.Count - 1
                        If tbTituloCompara.Rows(x)("codigo") = tbTitulo.Rows(y)("codigo") Then
                            With tbTitulo.Rows(y)
                                ' Any single difference is enough. The flag is reset for each
                                ' snapshot row.
                                If .Item("nparcela") <> tbTituloCompara.Rows(x)("nparcela") Then salvannpa = True
                                If .Item("titulo") <> tbTituloCompara.Rows(x)("titulo") Then salvannpa = True
                                If .Item("dtvencimento") <> tbTituloCompara.Rows(x)("dtvencimento") Then salvannpa = True
                                If .Item("vloriginal") <> tbTituloCompara.Rows(x)("vloriginal") Then salvannpa = True
                                If .Item("vldesconto") <> tbTituloCompara.Rows(x)("vldesconto") Then salvannpa = True
                                If .Item("vljuros") <> tbTituloCompara.Rows(x)("vljuros") Then salvannpa = True
                                If .Item("cod_local") <> tbTituloCompara.Rows(x)("cod_local") Then salvannpa = True
                                If .Item("documento") <> tbTituloCompara.Rows(x)("documento") Then salvannpa = True
                                ' ToString turns DBNull into an empty string, so a null 'extra'
                                ' and an empty one count as equal.
                                If .Item("extra").ToString() <> tbTituloCompara.Rows(x)("extra").ToString() Then salvannpa = True

                                ' Both sides map a null account to 0, so a null compared with 0 is
                                ' not a change.
                                If IsDBNull(tbTituloCompara.Rows(x)("cod_cc")) Then
                                    cod_cc1 = 0
                                Else
                                    cod_cc1 = tbTituloCompara.Rows(x)("cod_cc")
                                End If

                                If IsDBNull(.Item("cod_cc")) Then
                                    cod_cc2 = 0
                                Else
                                    cod_cc2 = .Item("cod_cc")
                                End If

                                ' Changing the account of a status 2 instalment marks the row as
                                ' changed and also sets the flag that later aborts the whole save.
                                If cod_cc1 <> cod_cc2 Then
                                    salvannpa = True
                                    If .Item("cod_status") = 2 Then alterou_cc_pago = True
                                End If

                            End With

                            ' The queued row takes the current values from tbTitulo, not the
                            ' snapshot values.
                            If salvannpa = True Then
                                tbTituloAlterar.Rows.Add()
                                With tbTituloAlterar.Rows(tbTituloAlterar.Rows.Count - 1)
                                    .Item("codigo") = tbTitulo.Rows(y)("codigo")
                                    .Item("nparcela") = tbTitulo.Rows(y)("nparcela")
                                    .Item("titulo") = tbTitulo.Rows(y)("titulo")
                                    .Item("cod_local") = tbTitulo.Rows(y)("cod_local")
                                    .Item("extra") = tbTitulo.Rows(y)("extra")
                                    .Item("dtvencimento") = tbTitulo.Rows(y)("dtvencimento")
                                    .Item("vloriginal") = tbTitulo.Rows(y)("vloriginal")
                                    .Item("vldesconto") = tbTitulo.Rows(y)("vldesconto")
                                    .Item("vljuros") = tbTitulo.Rows(y)("vljuros")
                                    .Item("documento") = tbTitulo.Rows(y)("documento")
                                    If IsDBNull(tbTitulo.Rows(y)("cod_cc")) Then
                                        .Item("cod_cc") = 0
                                    Else
                                        .Item("cod_cc") = tbTitulo.Rows(y)("cod_cc")
                                    End If
                                    If wn_meses = 0 Then
                                        .Item("dtincidencia") = tbTitulo.Rows(y)("dtvencimento")
                                    Else
                                        wd_data_mensal = tbTitulo.Rows(y)("dtvencimento")
                                        wd_data_mensal = wd_data_mensal.AddMonths(wn_meses)
                                        .Item("dtincidencia") = wd_data_mensal
                                    End If
                                End With
                            End If
                        End If
                    Next
                Next

                'INSERE NO DATATABLE AS PARCELAS PARA EXCLUIR
                Dim excluirparcela As Boolean

                ' A snapshot row is removed when no current row has its codigo. For example,
                ' snapshot codes 5, 6 and 7 against current codes 5 and 7 queue only 6 for
                ' deletion.
                For x = 0 To tbTituloCompara.Rows.Count - 1
                    excluirparcela = True
                    For y = 0 To tbTitulo.Rows.Count - 1
                        If tbTituloCompara.Rows(x)("codigo") = tbTitulo.Rows(y)("codigo") Then
                            excluirparcela = False
                            Exit For
                        End If
                    Next
                    If excluirparcela = True Then
                        tbTituloExcluir.Rows.Add()
                        With tbTituloExcluir.Rows(tbTituloExcluir.Rows.Count - 1)
                            .Item("codigo") = tbTituloCompara.Rows(x)("codigo")
                        End With
                    End If
                Next

                ' SE O PEDIDO É ÚNICO, PREENCHE DIRETAMENTE NO CABECALHO
            End If

            ' Copies each order code in the same order as tbListaPedido. Row x of tbSalvaPedido is
            ' the row just added, because the table starts empty.
            If salva_pedido Then
                Dim row_salva_pedido As DataRow
                For x = 0 To tbListaPedido.Rows.Count - 1
                    tbSalvaPedido.Rows.Add()
                    row_salva_pedido = tbSalvaPedido.Rows(x)
                    row_salva_pedido.Item("cod_pedido") = tbListaPedido.Rows(x).Item("cod_pedido")
                Next
            End If

            ' Checked after the tables are built but before any call, so when it fires nothing is
            ' sent and the form stays open.
            If alterou_cc_pago Then
                Rotinas.mensagem("Atenção!", "Conta corrente não pode ser alterada após a baixa do título.")
                Exit Sub
            End If

            teste1 = True

            ' Receives the service reply. Its first row carries the 'vf' success flag, 'mensagem'
            ' and, on success, the note's 'codigo'.
            Dim dtCabecalho As New DataTable

            '-----------------------------------------------------------------------------

            If VariaveisPublicas.wc_tipoacesso = "D" Then

                ' When the access type is "D", WebServiceLocal is called directly; otherwise the
                ' SOAP client below is used. Both get the same arguments, ending with False.
                Try
                    Rotinas.exibir_aguardando()
                    dtCabecalho = WebServiceLocal.frmNotasLancar_Salvar(wn_wregcliente, stPagarNota.codnota, salva_cabecalho, salva_titulo, salva_pedido, tbSalvaCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbSalvaPedido, False)
                Catch ex As Exception
                    ' Any exception, whatever its cause, is reported below only as a connection
                    ' failure.
                    teste1 = False
                Finally
                    ' Finally closes the waiting indicator whether the call succeeded or threw.
                    Rotinas.fechar_aguardando()
                End Try
            Else

                Try
                    Rotinas.exibir_aguardando()
                    Dim webclient As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ' The client used for the call is the object returned by criar_obj_web(0).
                    webclient = Rotinas.criar_obj_web(0)

                    dtCabecalho = webclient.frmNotasLancar_Salvar(wn_wregcliente, stPagarNota.codnota, salva_cabecalho, salva_titulo, salva_pedido, tbSalvaCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, tbSalvaPedido, False)
                Catch ex As Exception
                    teste1 = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            End If

            ' A thrown exception and a refusal by the service are handled apart. A refusal shows
            ' the service's own message and keeps the form open for correction.
            If teste1 = False Then
                Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                If dtCabecalho.Rows(0).Item("vf") = False Then
                    Rotinas.erro_comum(dtCabecalho.Rows(0).Item("mensagem"))
                    Exit Sub
                End If

                ' ----------------------------------------------------

                Dim wn_localbase As Integer

                ' A new note (codnota 0) appends a row to frmNotas.tbCPNota. An existing note
                ' overwrites the row currently selected in frmNotas.GridView1, so that selection
                ' must still point at the note being edited.
                If stPagarNota.codnota = 0 Then ' Incluindo
                    frmNotas.tbCPNota.Rows.Add()
                    wn_localbase = frmNotas.tbCPNota.Rows.Count - 1
                Else ' Consultando
                    wn_localbase = Rotinas.wn_linhadev(frmNotas.GridView1)
                End If

                ' Atualiza TbCPNota

                With frmNotas.tbCPNota.Rows(wn_localbase)
                    ' The codigo comes from the service reply, so a newly inserted note gets its
                    ' server key in the list.
                    .Item("codigo") = dtCabecalho.Rows(0).Item("codigo")
                    .Item("nota") = Trim(TextEdit1.Text)
                    .Item("cod_ccusto") = LookUpEdit1.EditValue
                    .Item("cod_fornecedor") = stPagarNota.codigofornecedor
                    .Item("cod_grupo") = Rotinas.find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue) ' Verifica o Grupo
                    .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                    .Item("dtemissao") = DateEdit1.DateTime

                    .Item("vlbruto") = CalcEdit1.EditValue
                    .Item("vldesconto") = CalcEdit2.EditValue
                    .Item("vlliquido") = CalcEdit3.EditValue
                    .Item("cod_usuario") = stUsuario.codigo

                    .Item("obs") = Trim(MemoEdit1.Text)

                    ' Display texts are copied from the controls and lookups, so the list shows
                    ' names without reloading from the server.
                    .Item("ccusto_descricao") = LookUpEdit1.Text
                    .Item("fornecedor_descricao") = LabelControl3.Text
                    .Item("grupo_descricao") = Rotinas.find_dataset(tbSelecionaGrupo, "codigo", "descricao_grupo", SearchLookUpEdit1.EditValue)
                    .Item("subgrupo_descricao") = Rotinas.find_dataset(tbSelecionaGrupo, "codigo", "descricao_subgrupo", SearchLookUpEdit1.EditValue)
                    .Item("usuario_descricao") = stUsuario.descricao

                    ' With no CNPJ chosen the list shows empty strings, while the header sent to
                    ' the service got 0.
                    If IsDBNull(cmbCNPJ.EditValue) Then
                        .Item("cnpj") = ""
                        .Item("razao") = ""
                    Else
                        .Item("cnpj") = Rotinas.find_dataset(tbCNPJFornecedor, "chave", "cnpj", cmbCNPJ.EditValue)
                        .Item("razao") = Rotinas.find_dataset(tbCNPJFornecedor, "chave", "razao", cmbCNPJ.EditValue)
                    End If

                    ' Same single-order rule as the header sent to the service.
                    If tbListaPedido.Rows.Count = 1 Then
                        .Item("cod_pedido") = tbListaPedido.Rows(0)("cod_pedido") ' Quando o pedido for único, lançar o código no cabeçalho para facilitar
                    Else
                        .Item("cod_pedido") = DBNull.Value
                    End If
                    ' Builds a line-break-separated list of the orders' 'codigopedido' values. Two
                    ' orders give "A" & vbCrLf & "B"; none gives an empty string.
                    Dim wc_rela As String
                    wc_rela = ""
                    For y = 0 To tbListaPedido.Rows.Count - 1
                        If wc_rela = "" Then
                            wc_rela = tbListaPedido.Rows(y).Item("codigopedido")
                        Else
                            wc_rela = wc_rela & vbCrLf & tbListaPedido.Rows(y).Item("codigopedido")
                        End If
                    Next
                    wc_rela = Trim(wc_rela)
                    .Item("relacao_pedidos") = wc_rela

                    ' The conference status is set to 0 (pending) only when inserting. An edited
                    ' note keeps its existing status.
                    If stPagarNota.codnota = 0 Then 'incluindo nota
                        .Item("cod_statusconferencia") = 0  'por default em incluir, automaticamente, o status da conferencia é pendente
                    End If
                    ' The posting date shown in the list is the local date of this save.
                    .Item("dtlanca") = Today()

                    ' AcceptChanges leaves the list row Unchanged, so frmNotas does not see it as
                    ' a pending edit.
                    frmNotas.tbCPNota.AcceptChanges()
                End With

                ' confirma tells the caller that the save succeeded before the form is disposed.
                stPagarNota.confirma = True
                Me.Dispose()
            End If
        Else
            ' Reached only if all three save flags are False; the form closes without sending
            ' anything.
            Me.Dispose() ' Sai sem salvar nada

        End If

    End Sub

    ''' <summary>
    ''' Requires a cost center other than 0 before the parcelling dialog opens. The dialog is shown
    ''' modally through its default instance.
    ''' </summary>
    Private Sub navIncluirParcelas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirParcelas.LinkClicked
        If LookUpEdit1.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Selecione o CENTRO DE CUSTO antes de incluir as parcelas.") ' Só passa se o Centro de Custo estiver preenchido
        Else
            Dim frm As frmNotasLancarParcelamento = frmNotasLancarParcelamento
            frm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected instalment from memory only. Because AcceptChanges drops the row
    ''' outright, Save later notices its absence against tbTituloCompara and queues its codigo for
    ''' deletion.
    ''' </summary>
    Private Sub navExcluirLinha_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub
        ' Status 2 instalments, shown as settled, cannot be removed.
        If tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Item("cod_status") = 2 Then
            Rotinas.mensagem("Excluir Parcela", "Parcelas baixadas não podem ser excluídas.")
            Exit Sub
        End If

        If Rotinas.confirma("Excluir", "Deseja excluir Parcela número " & tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Item("nparcela") & " ?") = True Then
            ' Apaga a parcela selecionada
            tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Delete()
            tbTitulo.AcceptChanges()
            ' Totals are recomputed so the header values follow the remaining instalments.
            recalcula_valor_total()
        End If
    End Sub

    ''' <summary>
    ''' Deletes only instalments with cod_status 1, the ones the prompt calls open. Rows with any
    ''' other status stay.
    ''' </summary>
    Private Sub navExcluirAberto_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirAberto.LinkClicked
        If tbTitulo.Rows.Count = 0 Then Exit Sub
        If Rotinas.confirma("Excluir", "Deseja excluir todas Parcelas em Aberto ?") = False Then Exit Sub

        Dim wn_localbase As Integer

        ' Runs from last to first, so removing a row does not shift the indexes still to be
        ' visited.
        For wn_localbase = tbTitulo.Rows.Count - 1 To 0 Step -1
            With tbTitulo.Rows(wn_localbase)
                If .Item("cod_status") = 1 Then
                    .Delete()
                End If
            End With
        Next

        ' AcceptChanges removes the rows marked for deletion, leaving Save to detect them by
        ' comparing with the snapshot.
        tbTitulo.AcceptChanges()
        recalcula_valor_total()
    End Sub

    ''' <summary>
    ''' Clears every instalment, but only when verifica_titulo_baixado reports no settled
    ''' instalment. On Save every snapshot codigo is then queued for deletion.
    ''' </summary>
    Private Sub navExcluirTodasLinhas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirTodasLinhas.LinkClicked
        If tbTitulo.Rows.Count = 0 Then Exit Sub

        If verifica_titulo_baixado() = True Then
            Rotinas.mensagem("Excluir Todas Parcelas", "Existem parcelas baixadas. Não pode ser feita a exclusão de todas as parcelas.") ' Não pode existir parcela baixada
        Else
            If Rotinas.confirma("Excluir", "Deseja excluir todas Parcelas ?") = True Then
                ' Rows.Clear empties the table in one step, without per-row deletion states.
                tbTitulo.Rows.Clear()
                tbTitulo.AcceptChanges()
                recalcula_valor_total()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the account from the selected instalment. At Save the resulting null is read as 0
    ''' and compared with the snapshot, so an account that was set counts as a change.
    ''' </summary>
    Private Sub navLimparCC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimparCC.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub
        ' Settled instalments keep their account, matching the check Save makes before sending.
        If tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Item("cod_status") = 2 Then
            Rotinas.mensagem("Limpar CC", "Parcelas baixadas não podem ter contas alteradas.")
            Exit Sub
        End If

        If Rotinas.confirma("Limpar CC", "Deseja retirar conta previsa da Parcela número " & tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Item("nparcela") & " ?") = True Then

            tbTitulo.Rows(Rotinas.wn_linhadev(GridView1)).Item("cod_cc") = DBNull.Value
            ' AcceptChanges keeps tbTitulo free of pending edits. Changes are detected only by the
            ' snapshot comparison in Save.
            tbTitulo.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when the form was opened from frmNotas. From any other caller it
    ''' closes at once, discarding edits and leaving stPagarNota.confirma untouched.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Select Case stPagarNota.nomeform
            Case "frmNotas"
                If Rotinas.confirma("Cancelar", "Deseja sair sem salvar ?") Then Me.Dispose()
            Case Else
                Me.Dispose()
        End Select

    End Sub

#End Region


End Class
