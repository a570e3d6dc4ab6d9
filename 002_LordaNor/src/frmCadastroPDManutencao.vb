''' <summary>
''' Edits one row of frmCadastroPD.tbPD, either a new row when wc_operacao is "I" or the row under
''' the parent grid's focus. Load first calls carregar_dataset to fetch three lookup tables from the
''' server, then fills the controls with defaults taken from the first rows or with the selected
''' row's values. Confirm describes the record as table and field rows and sends them to
''' atualizar_tabelas_padrao. On success it writes the same values back into tbPD, so the parent
''' grid shows them without a reload. frmCadastroPD must already hold tbTipoPD and tbPD before this
''' form loads.
''' </summary>
Public Class frmCadastroPDManutencao
    ''' <summary>
    ''' carregar_dataset replaces all three tables with whatever the server returns; the instances
    ''' created here are only cleared once before that happens.
    ''' </summary>
    Dim tbSelecionaGrupo, tbLocal, tbFormaPagto As New DataTable

    Private Sub frmCadastroPDManutencao_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtDescricao.Focus()
    End Sub

    Private Sub frmCadastroPDManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In insert mode Load reads tbTipoPD.Rows(0), so the parent's type table must have at
        ' least one row or that read throws.
        FunctipopdBindingSource.DataSource = frmCadastroPD.tbTipoPD
        ' On failure the form disposes itself before any Rows(0) read below, because those reads
        ' would throw on an empty or missing lookup table.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Insert defaults: kind "P" with visualiza forced off and disabled, matching
        ' optPD_SelectedIndexChanged, and automatic posting off. The lookups still point at their
        ' first rows, so each holds a valid code if the user ticks the checkbox later.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            optPD.EditValue = "P"
            optVisualiza.EditValue = False
            optVisualiza.Enabled = False
            cmbTipo.EditValue = frmCadastroPD.tbTipoPD.Rows(0).Item("codigo")
            chkLancaAutomatico.Checked = False
            fraConfiguraAutomatico.Enabled = False
            SearchLookUpEdit1.EditValue = tbSelecionaGrupo.Rows(0).Item("codigo")
            cmbLocal.EditValue = tbLocal.Rows(0).Item("codigo")
            cmbForma.EditValue = tbFormaPagto.Rows(0).Item("codigo")

            fraDescricao.Enabled = True
            fraDetalhes.Enabled = True
        Else
            With frmCadastroPD
                ' The row index comes from wn_linhadev on the parent grid, the same call
                ' cmdConfirma_Click uses to find the row it updates.
                With .tbPD.Rows(wn_linhadev(.GridView1))
                    txtDescricao.Text = .Item("descricao")
                    optPD.EditValue = .Item("pd")
                    optVisualiza.EditValue = .Item("lojavisualiza")
                    cmbTipo.EditValue = .Item("cod_tipopd")

                    ' This repeats the optPD rule for stored rows: a "P" row opens with visualiza
                    ' disabled.
                    If .Item("pd") = "P" Then
                        optVisualiza.Enabled = False
                    End If
                    ' A null cod_subgrupo is what confirm stores when automatic posting is off. It
                    ' therefore reopens unticked, with the lookups reset to their first rows.
                    If IsDBNull(.Item("cod_subgrupo")) Then
                        chkLancaAutomatico.Checked = False
                        fraConfiguraAutomatico.Enabled = False
                        SearchLookUpEdit1.EditValue = tbSelecionaGrupo.Rows(0).Item("codigo")
                        cmbLocal.EditValue = tbLocal.Rows(0).Item("codigo")
                        cmbForma.EditValue = tbFormaPagto.Rows(0).Item("codigo")
                    Else
                        chkLancaAutomatico.Checked = True
                        fraConfiguraAutomatico.Enabled = True
                        SearchLookUpEdit1.EditValue = .Item("cod_subgrupo")
                        cmbLocal.EditValue = .Item("cod_local")
                        cmbForma.EditValue = .Item("cod_formapagto")
                    End If

                    ' A non-empty idPD locks both frames. Rows added by this form are saved with
                    ' idPD "", so they stay editable when reopened.
                    If .Item("idPD") <> "" Then
                        fraDescricao.Enabled = False
                        fraDetalhes.Enabled = False
                    Else
                        fraDescricao.Enabled = True
                        fraDetalhes.Enabled = True
                    End If

                End With
            End With
        End If

    End Sub

    ''' <summary>
    ''' Builds a query description for active subgroups joined to their groups, plus two full
    ''' cadastre loads. It returns False after showing a message when any table comes back empty or
    ''' any call throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbSelecionaGrupo.Rows.Clear()
        tbLocal.Rows.Clear()
        tbFormaPagto.Rows.Clear()

        Dim tbTABELAS_RESULT As New DataTable("tabelas")
        Dim tbCAMPOS_RESULT As New DataTable("campos")
        Dim tbJOIN_RESULT As New DataTable("join")
        Dim tbWHERE_RESULT As New DataTable("where")
        Dim tbORDER_RESULT As New DataTable("order")
        Dim tbGROUP_RESULT As New DataTable("group")

        tabelas_SELECT_criar(tbTABELAS_RESULT, tbCAMPOS_RESULT, tbJOIN_RESULT, tbWHERE_RESULT, tbORDER_RESULT, tbGROUP_RESULT)

        tabelas_SELECT_inserirtabela(tbTABELAS_RESULT, "cp_subgrupo", "cp_subgrupo", 0)
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_subgrupo.codigo")
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_subgrupo.cod_grupo")
        ' descricao_completa joins group and subgroup descriptions with " - ", giving the lookup a
        ' single text column that covers both levels.
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_grupo.descricao + ' - ' +  cp_subgrupo.descricao as descricao_completa")
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_grupo.descricao as descricao_grupo")
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_subgrupo.descricao as descricao_subgrupo")
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_subgrupo.incidencia")
        tabelas_SELECT_inserircampos(tbCAMPOS_RESULT, "cp_subgrupo", "cp_subgrupo.mercadoria")

        tabelas_SELECT_inserirjoin(tbJOIN_RESULT, "cp_subgrupo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

        ' Each filter passes its type name plus one value slot per type. The Bit rows carry True
        ' and the Int row carries 0, each compared with "=".
        tabelas_SELECT_inserirwhere(tbWHERE_RESULT, "cp_subgrupo", "cp_grupo.ativo", "Bit", 0, Date.Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tbWHERE_RESULT, "cp_subgrupo", "cp_subgrupo.ativo", "Bit", 0, Date.Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(tbWHERE_RESULT, "cp_subgrupo", "cp_subgrupo.idDRE", "Int", 0, Date.Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tbORDER_RESULT, "cp_subgrupo", "cp_grupo.descricao")
        tabelas_SELECT_inserirorder(tbORDER_RESULT, "cp_subgrupo", "cp_subgrupo.descricao")

        Try
            exibir_aguardando()
            ' With wc_tipoacesso "D" the calls go through WebServiceLocal; otherwise they go
            ' through the SOAP client returned by criar_obj_web(0). Both branches make the same
            ' three calls.
            If wc_tipoacesso = "D" Then
                tbSelecionaGrupo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS_RESULT, tbCAMPOS_RESULT, tbWHERE_RESULT, tbJOIN_RESULT, tbORDER_RESULT, tbGROUP_RESULT)
                tbLocal = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "codigo")
                tbFormaPagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "codigo")
            Else
                Dim webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservice = criar_obj_web(0)
                tbSelecionaGrupo = webservice.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS_RESULT, tbCAMPOS_RESULT, tbWHERE_RESULT, tbJOIN_RESULT, tbORDER_RESULT, tbGROUP_RESULT)
                tbLocal = webservice.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "codigo")
                tbFormaPagto = webservice.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "codigo")
            End If

            fechar_aguardando()

            ' Or evaluates all three checks, and any empty table aborts the load, because Load
            ' reads Rows(0) of each table.
            If tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbLocal) Or tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after every table is confirmed non-empty, so the lookups never
            ' bind to a partial set.
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CplocaltituloBindingSource.DataSource = tbLocal
            CpformapagtoBindingSource.DataSource = tbFormaPagto
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, since an exception skips the close in the Try
            ' block.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub optPD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPD.SelectedIndexChanged
        ' "P" forces visualiza to False and disables it. Any other value only re-enables it and
        ' keeps its current value.
        If optPD.EditValue = "P" Then
            optVisualiza.EditValue = False
            optVisualiza.Enabled = False
        Else
            optVisualiza.Enabled = True
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming before the check rejects a description made only of spaces, and the stored text
        ' is the trimmed form.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        ' A vn_codigo of 0 selects insert below, and any other value selects update of that
        ' codigo. The branch depends on vn_codigo, not on wc_operacao.
        Dim vn_codigo As Integer = 0
        If wc_operacao <> "I" Then
            vn_codigo = frmCadastroPD.tbPD.Rows(wn_linhadev(frmCadastroPD.GridView1)).Item("codigo")
        End If

        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        tabelas_IUD_criar(tbTABELAS, tbCAMPOS)

        If vn_codigo = 0 Then
            tabelas_IUD_inserirtabela(tbTABELAS, "insert", "func_pd", "", 0)
        Else
            tabelas_IUD_inserirtabela(tbTABELAS, "update", "func_pd", "codigo", vn_codigo)
        End If

        tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "descricao", "String", 0, Date.Today, txtDescricao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "pd", "String", 0, Date.Today, optPD.EditValue, 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "lojavisualiza", "Bit", 0, Date.Today, "", 0, optVisualiza.EditValue)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_tipopd", "Int", cmbTipo.EditValue, Date.Today, "", 0, False)
        If chkLancaAutomatico.Checked Then
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_subgrupo", "Int", SearchLookUpEdit1.EditValue, Date.Today, "", 0, False)
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_formapagto", "Int", cmbForma.EditValue, Date.Today, "", 0, False)
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_local", "Int", cmbLocal.EditValue, Date.Today, "", 0, False)
        Else
            ' With automatic posting off, the three Int fields are sent with the fixed value
            ' -123456789 instead of a lookup code. The local tbPD row gets DBNull for them further
            ' down.
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_subgrupo", "Int", -123456789, Date.Today, "", 0, False)
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_formapagto", "Int", -123456789, Date.Today, "", 0, False)
            tabelas_IUD_inserircampo(tbCAMPOS, "func_pd", "cod_local", "Int", -123456789, Date.Today, "", 0, False)
        End If


        Dim tbRETORNO As New DataTable
        Dim vf_Executou As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                If vn_codigo = 0 Then
                    ' An insert names func_pd and its key column codigo, and the reply's codigo is
                    ' copied into the new grid row. An update passes "VOLTARCHAVE" with the
                    ' existing code instead.
                    tbRETORNO = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "func_pd", "codigo", 0)
                Else
                    tbRETORNO = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "VOLTARCHAVE", "", vn_codigo)
                End If
            Catch ex As Exception
                ' Exceptions only clear the flag. The message below is shared by both access
                ' paths, and Finally closes the wait indicator either way.
                vf_Executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webservice As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webservice = criar_obj_web(0)
                If vn_codigo = 0 Then
                    tbRETORNO = webservice.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "func_pd", "codigo", 0)
                Else
                    tbRETORNO = webservice.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "VOLTARCHAVE", "", vn_codigo)
                End If
            Catch ex As Exception
                vf_Executou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf_Executou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the vf success flag and a mensagem text. On failure the
        ' form stays open with its values intact, so the user can correct them and confirm again.
        If tbRETORNO.Rows(0).Item("vf") = False Then
            erro_comum(tbRETORNO.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim vn_linha As Integer
        If wc_operacao = "I" Then
            ' The new row goes at the end, so its index is Count - 1. For example, with 5 rows the
            ' new row is index 5.
            frmCadastroPD.tbPD.Rows.Add()
            vn_linha = frmCadastroPD.tbPD.Rows.Count - 1
        Else
            vn_linha = wn_linhadev(frmCadastroPD.GridView1)
        End If

        With frmCadastroPD.tbPD.Rows(vn_linha)
            If wc_operacao = "I" Then
                .Item("codigo") = tbRETORNO.Rows(0).Item("codigo")
                ' An empty idPD keeps this row editable the next time it is opened, following the
                ' rule in Load.
                .Item("idPD") = ""
            End If
            .Item("descricao") = txtDescricao.Text
            .Item("pd") = optPD.EditValue
            .Item("lojavisualiza") = optVisualiza.EditValue
            .Item("cod_tipopd") = cmbTipo.EditValue
            If chkLancaAutomatico.Checked Then
                .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                .Item("cod_local") = cmbLocal.EditValue
                .Item("cod_formapagto") = cmbForma.EditValue
            Else
                .Item("cod_subgrupo") = DBNull.Value
                .Item("cod_local") = DBNull.Value
                .Item("cod_formapagto") = DBNull.Value
            End If
        End With
        ' AcceptChanges marks the row unchanged, because the server already holds these values.
        frmCadastroPD.tbPD.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub chkLancaAutomatico_CheckedChanged(sender As Object, e As EventArgs) Handles chkLancaAutomatico.CheckedChanged
        ' The frame follows the checkbox. Values left in the disabled lookups are ignored on
        ' confirm, since chkLancaAutomatico decides what is sent.
        fraConfiguraAutomatico.Enabled = chkLancaAutomatico.Checked
    End Sub
End Class
