' Adds or changes one func_pdfuncionario entry for the current employee, in insert ("I") or alter
' ("A") mode as set by stFuncionario.operacao. On load, carrega_dataset fetches the func_pd
' records (joined with func_tipopd), any cp_nota rows linked to the edited entry, and cp_subgrupo
' codes. It calls either WebServiceLocal or a SOAP client, depending on
' VariaveisPublicas.wc_tipoacesso. The editors are then filled with defaults or from the selected
' row of frmPD_Funcionario.tbPD. Confirm saves on the server and, on success, copies the same
' values into that parent table so its grid reflects the change without reloading.
Imports DevExpress.XtraEditors

Public Class frmPD_FuncionarioManutencao
    ''' <summary>
    ''' Rows of func_pd plus descricao_tipopd; it feeds the lookup through FuncpdBindingSource and
    ''' is indexed by LookUpEdit2.ItemIndex to read cod_subgrupo, cod_local and cod_formapagto.
    ''' </summary>
    Dim tbPD As New DataTable
    ''' <summary>
    ''' Codes of cp_nota rows whose cod_funcpdfuncionario equals the edited entry's key; a non-empty
    ''' table on alter means a linked payable must be kept in step.
    ''' </summary>
    Dim tbCPNota As New DataTable
    ''' <summary>
    ''' Maps each cp_subgrupo codigo to its cod_grupo, used when saving an alter with a linked
    ''' cp_nota.
    ''' </summary>
    Dim tbCPSubGrupo As New DataTable

    Private Sub frmPD_FuncionarioManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails the form is disposed before any editor is touched; carrega_dataset has
        ' already shown the error.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If stFuncionario.operacao = "I" Then
            ' Insert mode defaults the lookup to the first record of tbPD.
            LookUpEdit2.EditValue = tbPD.Rows(0)("codigo")
            dtEmissao.DateTime = Today
            dtVencimento.DateTime = Today
            calValor.Value = 0
            MemoEdit2.Text = ""
        Else
            With frmPD_Funcionario.tbPD.Rows(wn_linhadev(frmPD_Funcionario.GridView1))
                LookUpEdit2.EditValue = .Item("cod_pd")
                dtEmissao.DateTime = .Item("emissao")
                dtVencimento.DateTime = .Item("vencimento")
                ' Stored values can be negative, but the editor only accepts positive amounts, so
                ' -150 is shown as 150; the sign is reapplied from the "pd" field on confirm.
                If .Item("valor") < 0 Then
                    calValor.Value = .Item("valor") * -1
                Else
                    calValor.Value = .Item("valor")
                End If
                MemoEdit2.Text = .Item("obs")
            End With
        End If
    End Sub
    Function carrega_dataset() As Boolean
        ' Stays 0 on insert, so the cp_nota query filters on cod_funcpdfuncionario = 0.
        Dim wn_chave As Integer = 0
        If stFuncionario.operacao = "A" Then wn_chave = frmPD_Funcionario.tbPD.Rows(wn_linhadev(frmPD_Funcionario.GridView1)).Item("chave")

        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        Dim tbJOIN As New DataTable("join")
        Dim tbWHERE As New DataTable("where")
        Dim tbORDER As New DataTable("order")
        Dim tbGROUP As New DataTable("group")
        ' Creates the six empty descriptor tables that the tabelas_SELECT_inserir helpers fill and
        ' the server turns into one SELECT.
        tabelas_SELECT_criar(tbTABELAS, tbCAMPOS, tbJOIN, tbWHERE, tbORDER, tbGROUP)

        tabelas_SELECT_inserirtabela(tbTABELAS, "func_pd", "func_pd", 0)
        tabelas_SELECT_inserircampos(tbCAMPOS, "func_pd", "func_pd.*")
        tabelas_SELECT_inserircampos(tbCAMPOS, "func_pd", "func_tipopd.descricao as descricao_tipopd")
        tabelas_SELECT_inserirjoin(tbJOIN, "func_pd", "inner join func_tipopd on func_pd.cod_tipopd=func_tipopd.codigo")
        tabelas_SELECT_inserirorder(tbORDER, "func_pd", "func_pd.descricao")

        Dim tbTABELAS2 As New DataTable("tabelas2")
        Dim tbCAMPOS2 As New DataTable("campos2")
        Dim tbJOIN2 As New DataTable("join2")
        Dim tbWHERE2 As New DataTable("where2")
        Dim tbORDER2 As New DataTable("order2")
        Dim tbGROUP2 As New DataTable("group2")
        tabelas_SELECT_criar(tbTABELAS2, tbCAMPOS2, tbJOIN2, tbWHERE2, tbORDER2, tbGROUP2)

        tabelas_SELECT_inserirtabela(tbTABELAS2, "cp_nota", "cp_nota", 0)
        tabelas_SELECT_inserircampos(tbCAMPOS2, "cp_nota", "cp_nota.codigo")
        ' Restricts cp_nota to rows linked to the entry being edited, compared as Int with "=".
        tabelas_SELECT_inserirwhere(tbWHERE2, "cp_nota", "cod_funcpdfuncionario", "Int", wn_chave, Today, "", 0, True, "=")

        ' Clears old rows before the tables are replaced by the server results.
        tbPD.Rows.Clear()
        tbCPNota.Rows.Clear()
        tbCPSubGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value uses a SOAP client from criar_obj_web(0).
            ' Both branches run the same three queries in the same order.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPD = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)

                tbCPNota = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS2, tbCAMPOS2, tbWHERE2, tbJOIN2, tbORDER2, tbGROUP2)

                tbCPSubGrupo = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "cp_subgrupo", "codigo,cod_grupo", "codigo", "")
            Else
                Dim WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)

                tbPD = WS.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)

                tbCPNota = WS.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS2, tbCAMPOS2, tbWHERE2, tbJOIN2, tbORDER2, tbGROUP2)

                tbCPSubGrupo = WS.carrega_cadastro_padrao_campos(wn_wregcliente, "cp_subgrupo", "codigo,cod_grupo", "codigo", "")
            End If
            fechar_aguardando()
            ' Any of the three results being reported by tb_Vazia aborts loading with a message.
            If tb_Vazia(tbPD) Or tb_Vazia(tbCPNota) Or tb_Vazia(tbCPSubGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding tbPD here is what populates the LookUpEdit2 list.
            FuncpdBindingSource.DataSource = tbPD
            Return True
        Catch ex As Exception
            ' Closes the waiting indicator on the error path too, since the call before it threw.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        MemoEdit2.Text = Trim(MemoEdit2.Text)
        ' Only a positive magnitude is accepted; zero or negative input keeps the form open.
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If

        Dim wn_chave As Integer = 0
        Dim wn_CodCPNota As Integer = 0
        Dim wn_CodSubgrupo As Integer = 0
        Dim wn_Codgrupo As Integer = 0
        Dim wn_Codlocal As Integer = 0
        Dim wn_Codformapagto As Integer = 0

        ' On alter, an existing cp_nota requires the chosen record to have cod_subgrupo, and its
        ' group, local and payment form are collected so the server can update the linked payable
        ' as well.
        If stFuncionario.operacao = "A" Then
            wn_chave = frmPD_Funcionario.tbPD.Rows(wn_linhadev(frmPD_Funcionario.GridView1)).Item("chave")
            If tbCPNota.Rows.Count <> 0 Then
                ' ItemIndex is used as a row index into tbPD, which relies on the lookup listing
                ' tbPD rows in their stored order.
                If IsDBNull(tbPD.Rows(LookUpEdit2.ItemIndex)("cod_subgrupo")) Then
                    mensagem("Atenção!", "Lançamento anterior possui lançamento automático no contas a pagar e esta verba não está configurada para fazer este lançamento.")
                    Exit Sub
                End If
                wn_CodCPNota = tbCPNota.Rows(0)("codigo")
                wn_CodSubgrupo = tbPD.Rows(LookUpEdit2.ItemIndex)("cod_subgrupo")
                wn_Codgrupo = find_dataset_int(tbCPSubGrupo, "codigo", "cod_grupo", wn_CodSubgrupo)
                wn_Codlocal = tbPD.Rows(LookUpEdit2.ItemIndex)("cod_local")
                wn_Codformapagto = tbPD.Rows(LookUpEdit2.ItemIndex)("cod_formapagto")
            Else
                'sem lançamento automatico anterior... deixa fazer os lançamentos sem automatismo no contas a pagar
            End If
        End If

        ' The insert descriptor is always built but only sent when wn_chave is 0; the value goes
        ' unsigned.
        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        tabelas_IUD_criar(tbTABELAS, tbCAMPOS)
        tabelas_IUD_inserirtabela(tbTABELAS, "insert", "func_pdfuncionario", "", 0)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "codfunc", "Int", stFuncionario.codigo, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "cod_pd", "Int", CInt(LookUpEdit2.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "emissao", "Date", 0, dtEmissao.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "vencimento", "Date", 0, dtVencimento.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "valor", "Decimal", 0, Today, "", calValor.Value, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "func_pdfuncionario", "obs", "String", 0, Today, MemoEdit2.Text, 0, False)

        ' vf becomes False only when the call throws; a failure reported by the server comes back
        ' in the result table instead.
        Dim vf As Boolean = True
        Dim tb As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    ' A zero key means insert through atualizar_tabelas_padrao; any other key goes
                    ' to frmFundPD_Alterar_Verba_CPnota, with the cp_nota codes left at 0 when no
                    ' linked cp_nota exists.
                    If wn_chave = 0 Then
                        tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "func_pdfuncionario", "chave", wn_chave)
                    Else
                        tb = WebServiceLocal.frmFundPD_Alterar_Verba_CPnota(wn_wregcliente, wn_chave, LookUpEdit2.EditValue, dtEmissao.DateTime, dtVencimento.DateTime, calValor.Value, MemoEdit2.Text, wn_CodCPNota, wn_Codgrupo, wn_CodSubgrupo, wn_Codlocal, wn_Codformapagto)
                    End If
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                ' Finally closes the waiting indicator whether the call returned or threw.
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    WS = criar_obj_web(0)

                    If wn_chave = 0 Then
                        tb = WS.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "func_pdfuncionario", "chave", wn_chave)
                    Else
                        tb = WS.frmFundPD_Alterar_Verba_CPnota(wn_wregcliente, wn_chave, LookUpEdit2.EditValue, dtEmissao.DateTime, dtVencimento.DateTime, calValor.Value, MemoEdit2.Text, wn_CodCPNota, wn_Codgrupo, wn_CodSubgrupo, wn_Codlocal, wn_Codformapagto)
                    End If
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a row holding vf and mensagem; on insert its codigo is the
            ' new key.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                Dim wn_chave_tb As Integer
                If stFuncionario.operacao = "I" Then
                    ' Insert appends a blank row to the parent table and fills the last index;
                    ' alter reuses the selected grid row.
                    frmPD_Funcionario.tbPD.Rows.Add()
                    wn_chave_tb = frmPD_Funcionario.tbPD.Rows.Count - 1
                Else
                    wn_chave_tb = wn_linhadev(frmPD_Funcionario.GridView1)
                End If

                Dim wc_PP As String = "P"
                With frmPD_Funcionario.tbPD.Rows(wn_chave_tb)
                    If stFuncionario.operacao = "I" Then
                        .Item("chave") = tb.Rows(0).Item("codigo")
                    End If
                    ' The "pd" field of the chosen record decides the sign: "P" keeps the amount,
                    ' anything else negates it, so 150 with pd "D" is stored as -150.
                    wc_PP = find_dataset(tbPD, "codigo", "pd", LookUpEdit2.EditValue)
                    .Item("codfunc") = stFuncionario.codigo
                    .Item("cod_pd") = LookUpEdit2.EditValue
                    .Item("emissao") = dtEmissao.DateTime
                    .Item("vencimento") = dtVencimento.DateTime
                    .Item("valor") = IIf(wc_PP = "P", calValor.Value, calValor.Value * -1)
                    .Item("obs") = MemoEdit2.Text
                    .Item("descricao_pd") = LookUpEdit2.Text
                    .Item("pd") = wc_PP
                    .Item("descricao_tipopd") = find_dataset(tbPD, "codigo", "descricao_tipopd", LookUpEdit2.EditValue)
                End With
                ' AcceptChanges leaves the copied values in the parent table as unchanged rows
                ' rather than pending edits.
                frmPD_Funcionario.tbPD.AcceptChanges()

                ' The form closes only after a successful save; on failure it stays open for
                ' another try.
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing without saving needs the user's confirmation.
        If confirma("Sair", "Pode sair sem salvar ?") Then Me.Dispose()
    End Sub
End Class
