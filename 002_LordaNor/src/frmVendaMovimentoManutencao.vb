''' <summary>
''' A dialog that creates or edits one sale-movement entry: its description, sale type and ID, plus
''' an optional automatic-posting setup made of a subgroup, a location and a payment form. On load,
''' carregar_dataset fetches every lookup table from a web service. The controls are then filled
''' with defaults when wc_operacao is "I", or from the row selected in frmVendaMovimento's grid
''' otherwise. Confirming validates the input and calls gravar_i or gravar_u, which send the data to
''' the service. On success gravar_u also writes the values back into that same parent row. The
''' module-level DataTables are filled by carregar_dataset and read later by Load and both save
''' functions.
''' </summary>
Public Class frmVendaMovimentoManutencao
    ''' <summary>
    ''' Sale types fetched with the filter tipovenda=0; they feed LookUpEdit2, and the first row is
    ''' the default type when inserting.
    ''' </summary>
    Dim tbvenda_tipo As DataTable = New DataTable
    ''' <summary>
    ''' Active stores; every store code in this table is copied into the "lojas" table sent with
    ''' each insert or update.
    ''' </summary>
    Dim tbloja As DataTable = New DataTable
    ''' <summary>
    ''' Nothing is filled unless carregar_dataset succeeds; on failure the form disposes itself
    ''' after the loader has already shown its error.
    ''' </summary>
    Private Sub frmVendaMovimentoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Loading must come first because the defaults below read Rows(0) of the lookup tables,
        ' which carregar_dataset only allows once tb_Vazia has passed all five.
        If carregar_dataset() = True Then
            ' The ID field is editable only for the VELMEREX user.
            If stUsuario.descricao = "VELMEREX" Then fraID.Enabled = True Else fraID.Enabled = False
            ' Insert mode starts with blank text, the first entry of each lookup, and automatic
            ' posting switched off.
            If wc_operacao = "I" Then
                txtDescricao.Text = ""
                LookUpEdit2.EditValue = tbvenda_tipo.Rows(0).Item("codigo")
                txtID.Text = ""

                chkLancaAutomatico.Checked = False
                ' Setting Checked to False when it is already False raises no CheckedChanged
                ' event, so the frame is disabled explicitly here.
                fraConfiguraAutomatico.Enabled = False
                SearchLookUpEdit1.EditValue = tbSelecionaGrupo.Rows(0).Item("codigo")
                cmbLocal.EditValue = tbLocal.Rows(0).Item("codigo")
                cmbForma.EditValue = tbFormaPagto.Rows(0).Item("codigo")
            Else
                ' Edit mode reads the parent table row at the index wn_linhadev returns for
                ' GridView1; gravar_u later updates that same index.
                With frmVendaMovimento.tbvenda_movimento
                    With .Rows(wn_linhadev(frmVendaMovimento.GridView1))
                        txtDescricao.Text = .Item("descricao")
                        LookUpEdit2.EditValue = .Item("cod_tipo")
                        txtID.Text = .Item("IDmovimento")

                        ' A null cod_subgrupo marks a movement with no automatic posting; the
                        ' three selectors still get first-row defaults so they hold valid values
                        ' if the user ticks the box.
                        If IsDBNull(.Item("cod_subgrupo")) = True Then
                            chkLancaAutomatico.Checked = False
                            fraConfiguraAutomatico.Enabled = False
                            SearchLookUpEdit1.EditValue = tbSelecionaGrupo.Rows(0).Item("codigo")
                            cmbLocal.EditValue = tbLocal.Rows(0).Item("codigo")
                            cmbForma.EditValue = tbFormaPagto.Rows(0).Item("codigo")
                        Else
                            ' With a stored subgroup, the box is ticked and all three selectors
                            ' show the saved codes.
                            chkLancaAutomatico.Checked = True
                            fraConfiguraAutomatico.Enabled = True
                            SearchLookUpEdit1.EditValue = .Item("cod_subgrupo")
                            cmbLocal.EditValue = .Item("cod_local")
                            cmbForma.EditValue = .Item("cod_formapagto")
                        End If
                    End With
                End With
            End If
        Else
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Group/subgroup pairs from the composed query; descricao_completa feeds SearchLookUpEdit1.
    ''' </summary>
    Dim tbSelecionaGrupo As DataTable = New DataTable
    Dim tbLocal As DataTable = New DataTable
    Dim tbFormaPagto As DataTable = New DataTable
    ''' <summary>
    ''' Returns True only if all five tables arrive from the service, none is empty, and each is
    ''' bound to its BindingSource; any exception or empty table shows an error and returns False.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        ' Rows are cleared before the service calls replace the tables.
        tbvenda_tipo.Rows.Clear()
        tbloja.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbLocal.Rows.Clear()
        tbFormaPagto.Rows.Clear()

        ' These six descriptor tables describe one SELECT; tabelas_SELECT_criar prepares them and
        ' each inserir helper adds an entry keyed to "cp_subgrupo" before they go to
        ' select_tabelas_padrao_unica.
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "cp_subgrupo", "cp_subgrupo", 0)
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_subgrupo.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_subgrupo.cod_grupo")
        ' Joins the two descriptions, so a group "A" with a subgroup "B" displays as "A - B".
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_grupo.descricao + ' - ' +  cp_subgrupo.descricao as descricao_completa")
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_grupo.descricao as descricao_grupo")
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_subgrupo.descricao as descricao_subgrupo")
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_subgrupo.incidencia")
        tabelas_SELECT_inserircampos(tbcampos, "cp_subgrupo", "cp_subgrupo.mercadoria")

        ' An inner join leaves out any subgroup that has no matching cp_grupo row.
        tabelas_SELECT_inserirjoin(tbjoin, "cp_subgrupo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

        ' Three "=" filters on the group's ativo bit, the subgroup's ativo bit and the subgroup's
        ' idDRE integer; tabelas_SELECT_inserirwhere interprets the remaining arguments.
        tabelas_SELECT_inserirwhere(tbwhere, "cp_subgrupo", "cp_grupo.ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "cp_subgrupo", "cp_subgrupo.ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "cp_subgrupo", "cp_subgrupo.idDRE", "Int", 0, Today, "", 0, False, "=")

        ' Ordering by group description first, then subgroup description, keeps the subgroups of
        ' each group together in the search list.
        tabelas_SELECT_inserirorder(tborder, "cp_subgrupo", "cp_grupo.descricao")
        tabelas_SELECT_inserirorder(tborder, "cp_subgrupo", "cp_subgrupo.descricao")

        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal; any other value uses the client returned by
            ' criar_obj_web(0). Both branches request the same five tables with identical
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbvenda_tipo = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_tipo", "*", "codigo", "", "tipovenda=0")
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)

                tbSelecionaGrupo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbLocal = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "codigo")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "codigo")
            Else
                Dim WebServiceRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceRetaguarda = criar_obj_web(0)

                tbvenda_tipo = WebServiceRetaguarda.carrega_cadastro_padrao_2order(wn_wregcliente, "venda_tipo", "*", "codigo", "", "tipovenda=0")
                tbloja = WebServiceRetaguarda.dsCadastros_loja_resumo_ativas(wn_wregcliente)

                tbSelecionaGrupo = WebServiceRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbLocal = WebServiceRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "codigo")
                tbFormaPagto = WebServiceRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "codigo")
            End If

            ' The wait indicator is closed before any error dialog; the Catch closes it as well,
            ' because an exception skips this line.
            fechar_aguardando()
            ' The load fails if even one of the five tables is empty.
            If tb_Vazia(tbvenda_tipo) Or tb_Vazia(tbloja) Or tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbLocal) Or tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Data is bound only after validation, so the controls never point at a rejected
            ' table.
            VendatipoBindingSource.DataSource = tbvenda_tipo
            LojaBindingSource.DataSource = tbloja
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CplocaltituloBindingSource.DataSource = tbLocal
            CpformapagtoBindingSource.DataSource = tbFormaPagto
            Return True
        Catch ex As Exception
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Closes the dialog without saving and leaves wl_confirma untouched.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The trimmed text is written back to the box, so the saved description has no outer
        ' spaces and the length check counts only real characters.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.") : txtDescricao.Focus() : Exit Sub
        End If

        ' For example, "ab" has length 2 and is rejected; "abc" passes.
        If Len(txtDescricao.Text) < 3 Then
            mensagem("Atenção!", "Descrição deve ter pelo menos 3 caracteres.") : txtDescricao.Focus() : Exit Sub
        End If

        ' Automatic posting is allowed only for type code 6; for example, type 3 with the box
        ' ticked is blocked and nothing is saved.
        If LookUpEdit2.EditValue <> 6 Then
            If chkLancaAutomatico.Checked = True Then
                mensagem("Atenção!", "Configuração de lançamento automático válido apenas para o Grupo - DESPESAS.") : Exit Sub
            End If
        End If

        ' The dialog closes only on a successful save, so after a failure the user can correct the
        ' input and retry.
        If wc_operacao = "I" Then
            If gravar_i() = True Then Dispose()
        Else
            If gravar_u() = True Then Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Sends a new movement to the service; returns False if the connection fails or the server
    ''' answers with vf False.
    ''' </summary>
    Public Function gravar_i() As Boolean
        Dim tblojas As New DataTable("lojas")
        ' A one-column Int32 table holding one row per loaded store, in the same order as tbloja.
        tblojas.Columns.Add("codigo", GetType(System.Int32))
        For i = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(i)("codigo") = tbloja.Rows(i)("codigo")
        Next
        ' AcceptChanges marks the copied rows as unchanged before they are sent.
        tblojas.AcceptChanges()

        Dim tbretorno As New DataTable
        Dim wl_retorno As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmVendaMovimentoManutencao_I(wn_wregcliente,
                                                                          txtDescricao.Text,
                                                                          LookUpEdit2.EditValue,
                                                                          txtID.Text,
                                                                          tblojas,
                                                                          chkLancaAutomatico.Checked,
                                                                          SearchLookUpEdit1.EditValue,
                                                                          cmbLocal.EditValue,
                                                                          cmbForma.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim WebServiceRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceRetaguarda = criar_obj_web(0)

                tbretorno = WebServiceRetaguarda.frmVendaMovimentoManutencao_I(wn_wregcliente,
                                                                          txtDescricao.Text,
                                                                          LookUpEdit2.EditValue,
                                                                          txtID.Text,
                                                                          tblojas,
                                                                          chkLancaAutomatico.Checked,
                                                                          SearchLookUpEdit1.EditValue,
                                                                          cmbLocal.EditValue,
                                                                          cmbForma.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' A connection failure shows a generic message and discards the exception details.
        If wl_retorno = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Return False
        ' The server reports its result in row 0: the boolean "vf" tells whether the save
        ' succeeded, and "mensagem" carries the reason when it did not.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Return False
        End If

        ' wl_confirma is set only after a successful save.
        wl_confirma = True
        Return True
    End Function
    ''' <summary>
    ''' Asks for confirmation first; declining returns False, so the dialog stays open.
    ''' </summary>
    Public Function gravar_u() As Boolean
        If confirma("Alterar", "Confirma alterações ?") = False Then Return False
        Dim tblojas As New DataTable("lojas")
        tblojas.Columns.Add("codigo", GetType(System.Int32))
        For i = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(i)("codigo") = tbloja.Rows(i)("codigo")
        Next
        tblojas.AcceptChanges()

        Dim tbretorno As New DataTable
        Dim wl_retorno As Boolean = True

        ' The update is keyed by the selected row's "codigo"; the same row index is written back
        ' after the server accepts the change.
        Dim ID_venda_movimento As Integer = frmVendaMovimento.tbvenda_movimento.Rows(wn_linhadev(frmVendaMovimento.GridView1)).Item("codigo")

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmVendaMovimentoManutencao_U(
                    wn_wregcliente,
                    ID_venda_movimento,
                    txtDescricao.Text,
                    LookUpEdit2.EditValue,
                    txtID.Text,
                    tblojas,
                    chkLancaAutomatico.Checked,
                    SearchLookUpEdit1.EditValue,
                    cmbLocal.EditValue,
                    cmbForma.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim WebServiceRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceRetaguarda = criar_obj_web(0)

                tbretorno = WebServiceRetaguarda.frmVendaMovimentoManutencao_U(
                    wn_wregcliente,
                    ID_venda_movimento,
                    txtDescricao.Text,
                    LookUpEdit2.EditValue,
                    txtID.Text,
                    tblojas,
                    chkLancaAutomatico.Checked,
                    SearchLookUpEdit1.EditValue,
                    cmbLocal.EditValue,
                    cmbForma.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Return False
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Return False
        End If

        ' After the server accepts the change, the parent row is updated locally so its grid shows
        ' the new values without reloading.
        wl_confirma = True
        With frmVendaMovimento.tbvenda_movimento.Rows(wn_linhadev(frmVendaMovimento.GridView1))
            .Item("descricao") = txtDescricao.Text
            .Item("cod_tipo") = LookUpEdit2.EditValue
            .Item("IDmovimento") = txtID.Text

            ' Unticking stores DBNull in all three columns, which is the state Load reads as "no
            ' automatic posting".
            If chkLancaAutomatico.Checked = False Then
                .Item("cod_subgrupo") = DBNull.Value
                .Item("cod_local") = DBNull.Value
                .Item("cod_formapagto") = DBNull.Value
            Else
                .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                .Item("cod_local") = cmbLocal.EditValue
                .Item("cod_formapagto") = cmbForma.EditValue
            End If
            ' AcceptChanges marks the local edits as unchanged, since they are already saved on
            ' the server.
            frmVendaMovimento.tbvenda_movimento.AcceptChanges()
        End With
        Return True
    End Function

    Private Sub chkLancaAutomatico_CheckedChanged(sender As Object, e As EventArgs) Handles chkLancaAutomatico.CheckedChanged
        ' Keeps the configuration frame enabled exactly when automatic posting is ticked.
        fraConfiguraAutomatico.Enabled = chkLancaAutomatico.Checked
    End Sub
End Class
