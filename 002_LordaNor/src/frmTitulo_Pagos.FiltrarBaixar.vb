' Lets the user filter paid supplier titles, list them in GridView1, reverse the payment on the
' marked ones, and open related screens for the focused row. The search builds the query as six
' DataTables (tables, fields, joins, where, order, group) and sends them to the local service or
' the SOAP client, depending on wc_tipoacesso. The result is stored in tbTitulo, and that table is
' bound to the grid. The other handlers all read tbTitulo by grid row, so a search must run before
' they have data. The supplier filter depends on the shared stFornecedor being filled by the
' supplier picker.
Partial Public Class frmTitulo_Pagos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick

        ' The current code is kept before the picker clears it, so a cancelled pick can restore it
        ' at the end and the supplier filter is unchanged.
        Dim wn_codanterior As Integer = stFornecedor.codigo
        ' These stFornecedor flags are set before the picker opens, so frmFornecedor reads this
        ' screen's settings rather than ones left by another caller.
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.pedidocompra = False
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = False
        stFornecedor.leituraXML = False
        stFornecedor.nomeform = Me.Name

        ' Runs modally, so the confirma check below sees the picker's final state.
        frmFornecedor.ShowDialog()

        ' A confirmed pick shows the supplier's fantasia name. A cancelled pick puts back the
        ' saved code, because the picker was opened with the code set to 0.
        If stFornecedor.confirma = True Then lblFornecedor.Text = stFornecedor.fantasia Else stFornecedor.codigo = wn_codanterior

    End Sub

    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged

        ' Value 1 turns the supplier filter on, showing the label and enabling the header button
        ' that opens the picker. Any other value hides and disables both.
        If radioFornecedor.EditValue = 1 Then
            GroupControl4.CustomHeaderButtons(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl4.CustomHeaderButtons(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If

    End Sub

    Private Sub radioVence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioVence.SelectedIndexChanged

        ' The two date editors accept input only while the date filter is on (value 1).
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Value 2 means that filter is off. If both filters are off, the search stops here rather
        ' than loading every title.
        If radioFornecedor.EditValue = 2 And radioVence.EditValue = 2 Then
            Call mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Exit Sub
        End If

        Dim wn_codfornecedor_1 As Integer = 0
        Dim wn_codfornecedor_2 As Integer = 999999

        Dim wd_vencimento_1 As Date = CDate("01/01/1980")
        Dim wd_vencimento_2 As Date = New Date(2050, 12, 31)

        If radioFornecedor.EditValue = 1 Then
            ' Uses whatever supplier code stFornecedor holds now. A cancelled pick keeps the
            ' previous code.
            wn_codfornecedor_1 = stFornecedor.codigo
            wn_codfornecedor_2 = stFornecedor.codigo
        End If

        ' The range is taken straight from the editors and later applied inclusively (>= start, <=
        ' end).
        If radioVence.EditValue = 1 Then
            wd_vencimento_1 = dtVence1.DateTime
            wd_vencimento_2 = dtVence2.DateTime
        End If

        ' These six tables together describe one SELECT. They are filled step by step below and
        ' handed as a set to select_tabelas_padrao_unica.
        Dim tabelas, campos, join, where As DataTable
        Dim order, grupo As DataTable

        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")
        join = New DataTable("join")
        where = New DataTable("where")
        order = New DataTable("order")
        grupo = New DataTable("group")
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        Call tabelas_SELECT_inserirtabela(tabelas, "cp_titulo", "cp_titulo", 0)

        ' The field list fixes the columns that tbTitulo will have. The grid, the reversal and the
        ' other handlers read these columns by name.
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.codigo")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_nota")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.titulo")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_local")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.extra")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtvencimento")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vloriginal")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vldesconto")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.documento")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.nparcela")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtpagamento")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vlpago")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vljuros")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_status")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_cc")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtincidencia")

        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.nota")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_ccusto")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_fornecedor")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_grupo")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_subgrupo")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.dtemissao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlbruto")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vldesconto")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlliquido")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.automatico")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.obs")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.chaveacesso")

        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor_endereco.cnpj")

        ' The descricao columns from the joined tables get aliases so that they come back as
        ' distinct, uniquely named columns, such as grupo_descricao and subgrupo_descricao used in
        ' the reversal text.
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_localtitulo.descricao as localtitulo_descricao")

        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_ccusto.descricao as ccusto_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor.fantasia as fornecedor_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor.razao as fornecedor_razao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_contacorrente.descricao as contacorrente_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_formapagto.descricao as formapagamento_descricao")
        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_statustitulo.descricao as statustitulo_descricao")

        Call tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_usuariobaixa")

        ' With inner joins, a title appears only if its nota, local, cost centre, supplier, group,
        ' subgroup and status all match. The left joins keep titles that lack a current account, a
        ' payment form or a supplier address.
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join cp_contacorrente on cp_titulo.cod_cc=cp_contacorrente.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_statustitulo on cp_titulo.cod_status=cp_statustitulo.codigo")
        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join cp_formapagto on cp_titulo.cod_formapagto=cp_formapagto.codigo")

        Call tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join fornecedor_endereco on cp_nota.chavecnpj=fornecedor_endereco.chave")

        ' optCancelados is read as a boolean. When it is on, every status except 1 is listed. When
        ' it is off, only status 2 is listed.
        If optCancelados.EditValue Then
            Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "<>")
        Else
            Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
        End If

        If radioVence.EditValue = 1 Then
            ' radioData picks which date column the range filters: 1 uses the payment date, any
            ' other value uses the due date.
            If radioData.EditValue = 1 Then
                Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtpagamento", "Date", 0, wd_vencimento_1, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtpagamento", "Date", 0, wd_vencimento_2, "", 0, False, "<=")
            Else
                Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtvencimento", "Date", 0, wd_vencimento_1, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtvencimento", "Date", 0, wd_vencimento_2, "", 0, False, "<=")
            End If
        End If

        If radioFornecedor.EditValue = 1 Then
            ' An exact match on the invoice's supplier. Only the first code variable is used.
            Call tabelas_SELECT_inserirwhere(where, "cp_titulo", "cp_nota.cod_fornecedor", "Int", wn_codfornecedor_1, Today, "", 0, False, "=")
        End If

        ' Rows come back sorted by payment date, then by supplier fantasia name.
        Call tabelas_SELECT_inserirorder(order, "cp_titulo", "dtpagamento")
        Call tabelas_SELECT_inserirorder(order, "cp_titulo", "fornecedor.fantasia")

        ' Old rows are cleared before the call. The table is then replaced by the server's result.
        tbTitulo.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal directly. Any other mode builds a SOAP client
            ' through criar_obj_web(0), and both routes send the same six query tables.
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                With x
                    tbTitulo = .select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
                End With
            End If
            Call fechar_aguardando()
            ' An empty result is reported as a load error and returns before the binding source is
            ' pointed at the new table.
            If tb_Vazia(tbTitulo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            TitulospagosBindingSource.DataSource = tbTitulo
            GridView1.Focus()

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub cmdBaixar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBaixar.ItemClick

        ' Needs a valid focused row and at least one marked row, otherwise nothing happens.
        If linha_valida(GridView1) = False Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub

        Dim wn_lin_achou As Boolean = False
        Dim x, y As Integer
        Dim wr As DataRow
        Dim vn_descricao_baixa As String = ""
        Dim vn_valorpagamento As Decimal = 0
        Dim vn_codcc As Integer = 0
        Dim vf_erro As Boolean
        Dim rw As DataTable
        Dim tbCancelar As DataTable

        ' One row per marked title is sent to the server: its code, the account and amount to
        ' reverse, and the description for the reversal entry.
        tbCancelar = New DataTable("titulos")
        tbCancelar.Columns.Add("codigo", GetType(Integer))
        tbCancelar.Columns.Add("codcc", GetType(Integer))
        tbCancelar.Columns.Add("vlpago", GetType(Decimal))
        tbCancelar.Columns.Add("descricao", GetType(String))

        For x = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(x) = True Then

                ' GetDataSourceRowIndex turns the grid's row handle into the position in tbTitulo,
                ' so sorting or filtering in the grid does not point at the wrong row.
                wr = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(x))
                ' For example, group "FOOD" and subgroup "MEAT" give "ESTORNO: FOOD/MEAT".
                vn_descricao_baixa = "ESTORNO: " & Trim(wr.Item("grupo_descricao")) & "/" & Trim(wr.Item("subgrupo_descricao"))

                ' Titles with status 3 are sent with account 0 and amount 0. Any other status
                ' sends the stored cod_cc and vlpago.
                If wr.Item("cod_status") = 3 Then
                    vn_codcc = 0
                    vn_valorpagamento = 0

                Else
                    vn_codcc = wr.Item("cod_cc")
                    vn_valorpagamento = wr.Item("vlpago")
                End If

                tbCancelar.Rows.Add()
                tbCancelar.Rows(tbCancelar.Rows.Count - 1)("codigo") = wr.Item("codigo")
                tbCancelar.Rows(tbCancelar.Rows.Count - 1)("codcc") = vn_codcc
                tbCancelar.Rows(tbCancelar.Rows.Count - 1)("vlpago") = vn_valorpagamento
                tbCancelar.Rows(tbCancelar.Rows.Count - 1)("descricao") = vn_descricao_baixa

                wr = Nothing
            End If
        Next

        ' With a single mark, the prompt names the supplier and the original value of the marked
        ' row. With several marks, it shows only the count.
        If GridView1.SelectedRowsCount = 1 Then
            ' GetSelectedRows()(0) is the only marked handle here. It is mapped to tbTitulo the
            ' same way as in the loop above.
            wr = tbTitulo.Rows(GridView1.GetDataSourceRowIndex(GridView1.GetSelectedRows()(0)))

            ' The value is formatted to two decimal places (for example 1500 shows as 1,500.00 or
            ' 1.500,00, depending on culture). Answering no leaves everything unchanged.
            If confirma("Estornar Baixa", "Pode estornar a baixa do título do fornecedor: " & wr("fornecedor_descricao") & ", valor R$ " & Format(wr.Item("vloriginal"), "n2") & " ?") = False Then
                wr = Nothing
                Exit Sub
            End If
            wr = Nothing
        Else
            If confirma("Estornar Baixa", "Pode estornar a baixa de " & GridView1.SelectedRowsCount & " titulos ?") = False Then
                Exit Sub
            End If
        End If

        ' vf_erro starts True and is set False only when the service call throws. The check below
        ' then shows the connection message instead of reading rw.
        vf_erro = True
        rw = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                ' The current user's code is sent with the batch, together with the client
                ' registration.
                rw = WebServiceLocal.frmTitulo_Pagos_EstornoMultiplo(wn_wregcliente, tbCancelar, stUsuario.codigo)
            Catch ex As Exception
                vf_erro = False
            Finally
                Call fechar_aguardando()
            End Try


        Else
            Try
                Call exibir_aguardando()
                Dim wsv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsv = criar_obj_web(0)
                rw = wsv.frmTitulo_Pagos_EstornoMultiplo(wn_wregcliente, tbCancelar, stUsuario.codigo)
            Catch ex As Exception
                vf_erro = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If vf_erro = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a table whose first row carries the flag vf and a mensagem.
            ' When vf is False, the message is shown and the grid is left untouched.
            If rw.Rows(0)("vf") = False Then
                Call erro_comum(rw.Rows(0)("mensagem"))
            Else

                ' Runs from the last row to the first, so a Delete that takes a row out of the
                ' collection at once does not shift rows still to be visited. Each row is removed
                ' when its codigo appears in the batch just sent.
                For x = tbTitulo.Rows.Count - 1 To 0 Step -1
                    wr = tbTitulo.Rows(x)
                    wn_lin_achou = False
                    For y = 0 To tbCancelar.Rows.Count - 1
                        If wr("codigo") = tbCancelar.Rows(y)("codigo") Then
                            wn_lin_achou = True
                            Exit For
                        End If
                    Next

                    If wn_lin_achou = True Then
                        wr.Delete()
                    End If
                    wr = Nothing

                Next

                ' Commits the deletions, so the reversed titles drop out of tbTitulo and out of
                ' the grid bound to it.
                tbTitulo.AcceptChanges()

            End If
        End If

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints the grid under the title "Contas Pagas".
        Call botao_imprimir(GridControl1, GridView1, "Contas Pagas", True)

    End Sub

    Private Sub cmdDigital_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick

        ' The digital folder settings must be loaded and the photo folder set before the viewer
        ' can open.
        If verifica_nomes_pastas_digitais() = False Then
            Call erro_comum("Não foi possível verificar a configuração da Pasta Digital.")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            Call mensagem("Atenção!", "Para utilizar o arquivo digital de Contas à Pagar, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If

        If Not (linha_valida(GridView1)) Then
            Exit Sub
        End If

        ' Copies the focused title's invoice data into stPagarNota, where frmDigitalPagar reads
        ' it.
        Dim wr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))
        stPagarNota.codnota = wr("cod_nota")
        stPagarNota.dtemissao = wr("dtemissao")
        stPagarNota.fornecedor = wr("fornecedor_descricao")
        stPagarNota.grupo = wr("grupo_descricao")
        stPagarNota.subgrupo = wr("subgrupo_descricao")
        stPagarNota.valor = wr("vlliquido")
        wr = Nothing

        ' so_exibir and the "P" mode are set before the form opens, so it reads them when it
        ' loads.
        stDigital.so_exibir = True
        stDigital.pagar_ou_funcionario = "P"
        ' The default form instance is disposed first, so ShowDialog builds a fresh one that picks
        ' up the values just set instead of showing an earlier state.
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()

    End Sub

    Private Sub cmdSomatoria_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSomatoriaMarcados.ItemClick

        ' Opens modally. Whatever it totals, it reads that itself; nothing is passed from here.
        frmTitulo_SomatoriaPagos.ShowDialog()

    End Sub

    Private Sub cmdVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerLancamento.ItemClick

        If Not (linha_valida(GridView1)) Then
            Exit Sub
        End If

        ' The invoice screen is opened for the focused row's cod_nota, with saving hidden, and
        ' with this form's name so it knows its caller.
        Dim wr As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        stPagarNota.codnota = wr("cod_nota")
        stPagarNota.exibirsalvar = False
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False
        frmNotasLancar.ShowDialog()
        wr = Nothing

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick

        ' The grid layout is stored under this form's name. The delete handler below uses the same
        ' key.
        Call salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick

        Call excluir_layout_grid(Me.Name, True)

    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing closes the form and frees its controls, so the next use of the default
        ' instance starts from scratch.
        Me.Dispose()
    End Sub
End Class
