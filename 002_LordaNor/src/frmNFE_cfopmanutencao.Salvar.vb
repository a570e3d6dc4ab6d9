' Saves the CFOP maintenance form. The click handler first validates the fields and asks the user
' to confirm. It then describes the record as two DataTables: one names the target table and the
' operation, and the other lists each column with its type and value. The pair goes to
' atualizar_tabelas_padrao, on WebServiceLocal or on a SOAP client from criar_obj_web, chosen by
' wc_tipoacesso. stNFE.operacao picks insert or update and is read twice, once before the save and
' again when the list is refreshed. Only when the server's first result row reports success are
' the same values copied into frmNFE_cfop.tbCFOP and this form disposed.
Partial Public Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Nothing is built or sent when consiste_campos returns False or the user declines the
        ' prompt. Validation comes first, so the confirmation is only shown for data that already
        ' passed the checks.
        If consiste_campos() = False Then Exit Sub

        If confirma("Salvar", "Pode salvar dados ?") = False Then Exit Sub

        ' tbTabelas carries the operation and target table, and tbCampos carries one entry per
        ' column. Both are handed to tabelas_IUD_criar before any entry is added, so that call has
        ' to stay ahead of every inserirtabela and inserircampo call.
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbCampos)

        ' Operation "I" inserts and any other value updates. For example, with spCFOP.Value =
        ' 5102, an insert sends ("insert", "nfe_cfop", "", 0) plus a codigo field of 5102. An
        ' update sends ("update", "nfe_cfop", "codigo", 5102) and never lists codigo among the
        ' fields, so the code acts as the key and is not a column being changed.
        If stNFE.operacao = "I" Then
            tabelas_IUD_inserirtabela(tbTabelas, "insert", "nfe_cfop", "", 0)
            tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "codigo", "Int", spCFOP.Value, Today, "", 0, False)
        Else
            tabelas_IUD_inserirtabela(tbTabelas, "update", "nfe_cfop", "codigo", spCFOP.Value)
        End If

        ' Every field call follows one pattern: the type name decides which argument carries the
        ' value. Int uses the fifth argument, String the seventh, Decimal the eighth and Bit the
        ' ninth. The unused slots get 0, an empty string or False, and Today always fills the date
        ' slot. A new column must put its value in the slot that matches its type name.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "natureza", "String", 0, Today, txtNatureza.Text, 0, False)

        ' The Bit columns take the option controls' EditValue as the boolean argument as it
        ' stands, so those controls must hold True/False values.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "devolucao", "Bit", 0, Today, "", 0, optDevolucao.EditValue)
        ' cupomvinculado is read from no control. It is written as False here and again in the
        ' local row, so this form always saves it off.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "cupomvinculado", "Bit", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "reduzPISCOFINS", "Bit", 0, Today, "", 0, optReduzPISCOFINS.EditValue)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "entrada", "Bit", 0, Today, "", 0, optMovimento.EditValue)

        ' Aliquota and CST pairs follow for ICMS, IPI, PIS and COFINS, first under the N_ prefix
        ' and then under S_. The Sub_ set further down repeats the same layout, and the local row
        ' copy below mirrors this order.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_icms_aliquota", "Decimal", 0, Today, "", icms_n_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_icms_cst", "String", 0, Today, icms_n_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_ipi_aliquota", "Decimal", 0, Today, "", ipi_n_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_ipi_cst", "String", 0, Today, ipi_n_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_pis_aliquota", "Decimal", 0, Today, "", pis_n_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_pis_cst", "String", 0, Today, pis_n_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_cofins_aliquota", "Decimal", 0, Today, "", cofins_n_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_cofins_cst", "String", 0, Today, cofins_n_cst.Text, 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_icms_aliquota", "Decimal", 0, Today, "", icms_s_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_icms_cst", "String", 0, Today, icms_s_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_ipi_aliquota", "Decimal", 0, Today, "", ipi_s_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_ipi_cst", "String", 0, Today, ipi_s_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_pis_aliquota", "Decimal", 0, Today, "", pis_s_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_pis_cst", "String", 0, Today, pis_s_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_cofins_aliquota", "Decimal", 0, Today, "", cofins_s_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_cofins_cst", "String", 0, Today, cofins_s_cst.Text, 0, False)

        ' The cstreducao columns are plain strings taken from each editor's Text, one per tax for
        ' the N_ set and then for the S_ set.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_icms_cstreducao", "String", 0, Today, icms_n_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_ipi_cstreducao", "String", 0, Today, ipi_n_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_pis_cstreducao", "String", 0, Today, pis_n_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_cofins_cstreducao", "String", 0, Today, cofins_n_cstreducao.Text, 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_icms_cstreducao", "String", 0, Today, icms_s_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_ipi_cstreducao", "String", 0, Today, ipi_s_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_pis_cstreducao", "String", 0, Today, pis_s_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_cofins_cstreducao", "String", 0, Today, cofins_s_cstreducao.Text, 0, False)

        ' The optBase and optICMSTabela columns are sent as Int straight from each control's
        ' EditValue, so the item values of these option controls must be integers the column
        ' accepts.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseNormalICMS", "Int", optBaseNormalICMS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseNormalIPI", "Int", optBaseNormalIPI.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseNormalPIS", "Int", optBaseNormalPIS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseNormalCOFINS", "Int", optBaseNormalCOFINS.EditValue, Today, "", 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSimplesICMS", "Int", optBaseSimplesICMS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSimplesIPI", "Int", optBaseSimplesIPI.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSimplesPIS", "Int", optBaseSimplesPIS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSimplesCOFINS", "Int", optBaseSimplesCOFINS.EditValue, Today, "", 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optICMSTabelaNormal", "Int", optICMSTabelaNormal.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optICMSTabelaSimples", "Int", optICMSTabelaSimples.EditValue, Today, "", 0, False)
        ' finNFE is the only String column read from EditValue rather than Text, so the saved
        ' value is the combo's edit value, not its displayed caption.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "finNFE", "String", 0, Today, cmbFinalidade.EditValue, 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "ICMSZero", "Bit", 0, Today, "", 0, optPermiteICMSZero.EditValue)

        ' Each observation line is trimmed before it is sent, and it is trimmed the same way when
        ' copied into the local row, so the grid matches what the server stored.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs1normal", "String", 0, Today, Trim(txtObs1Normal.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs2normal", "String", 0, Today, Trim(txtObs2Normal.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs3normal", "String", 0, Today, Trim(txtObs3Normal.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs4normal", "String", 0, Today, Trim(txtObs4Normal.Text), 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs1simples", "String", 0, Today, Trim(txtObs1Simples.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs2simples", "String", 0, Today, Trim(txtObs2Simples.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs3simples", "String", 0, Today, Trim(txtObs3Simples.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs4simples", "String", 0, Today, Trim(txtObs4Simples.Text), 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "ibptnormal", "Bit", 0, Today, "", 0, optIBPTNormal.EditValue)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "ibptsimples", "Bit", 0, Today, "", 0, optIBPTSimples.EditValue)

        ' The Sub_ set uses the same aliquota, CST, cstreducao, optBase, optICMSTabela and
        ' observation columns as the N_ and S_ sets, with its own controls.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_icms_aliquota", "Decimal", 0, Today, "", icms_sub_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_icms_cst", "String", 0, Today, icms_sub_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_ipi_aliquota", "Decimal", 0, Today, "", ipi_sub_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_ipi_cst", "String", 0, Today, ipi_sub_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_pis_aliquota", "Decimal", 0, Today, "", pis_sub_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_pis_cst", "String", 0, Today, pis_sub_cst.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_cofins_aliquota", "Decimal", 0, Today, "", cofins_sub_aliquota.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_cofins_cst", "String", 0, Today, cofins_sub_cst.Text, 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_icms_cstreducao", "String", 0, Today, icms_sub_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_ipi_cstreducao", "String", 0, Today, ipi_sub_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_pis_cstreducao", "String", 0, Today, pis_sub_cstreducao.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_cofins_cstreducao", "String", 0, Today, cofins_sub_cstreducao.Text, 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSubICMS", "Int", optBaseSubICMS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSubIPI", "Int", optBaseSubIPI.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSubPIS", "Int", optBaseSubPIS.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optBaseSubCOFINS", "Int", optBaseSubCOFINS.EditValue, Today, "", 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "optICMSTabelaSub", "Int", optICMSTabelaSub.EditValue, Today, "", 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs1sub", "String", 0, Today, Trim(txtObs1Sub.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs2sub", "String", 0, Today, Trim(txtObs2Sub.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs3sub", "String", 0, Today, Trim(txtObs3Sub.Text), 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "obs4sub", "String", 0, Today, Trim(txtObs4Sub.Text), 0, False)

        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "ibptsub", "Bit", 0, Today, "", 0, optIBPTSub.EditValue)

        'reforma tributaria 2026 
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "exibir_IBSCBS", "Bit", 0, Today, "", 0, optexibir_IBSCBS.EditValue)
        ' The two display flags go as Bit, the CST and classification codes as String, and the two
        ' rates as Decimal from the calculator editors' Value.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "exibir_CSTReforma", "Bit", 0, Today, "", 0, optexibir_CSTReforma.EditValue)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "IBSCBS_CST", "String", 0, Today, txtIBSCBS_CST.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "IBSCBS_ClassTrib", "String", 0, Today, txtIBSCBS_ClassTrib.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "aliquotaIBS", "Decimal", 0, Today, "", calaliquotaIBS.Value, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "aliquotaCBS", "Decimal", 0, Today, "", calaliquotaCBS.Value, False)
        ' One cBenef string is kept per prefix group (N_, S_, Sub_), taken untrimmed from its text
        ' box.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_cBenef", "String", 0, Today, txtN_cBenef.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_cBenef", "String", 0, Today, txtS_cBenef.Text, 0, False)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_cBenef", "String", 0, Today, txtSub_cBenef.Text, 0, False)

        ' The last three Bit flags close the field list. They too are kept per prefix group and
        ' are copied back into the local row further down.
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "N_excluirbasePisCofins", "Bit", 0, Today, "", 0, optN_excluirbasePisCofins.EditValue)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "S_excluirbasePisCofins", "Bit", 0, Today, "", 0, optS_excluirbasePisCofins.EditValue)
        tabelas_IUD_inserircampo(tbCampos, "nfe_cfop", "Sub_excluirbasePisCofins", "Bit", 0, Today, "", 0, optSub_excluirbasePisCofins.EditValue)


        ' ws_sucesso only records whether the call threw an exception; the server's own verdict is
        ' read later from tb1. tb1 starts as an empty table and is replaced only by a successful
        ' call. linha receives the grid-table row index to fill.
        Dim ws_sucesso As Boolean = True
        Dim tb1 As New DataTable
        Dim linha As Integer

        ' Access type "D" calls WebServiceLocal directly, and any other value goes through the
        ' SOAP client. Both paths pass the same arguments, wn_wregcliente plus the two request
        ' tables, and expect the same result table back.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Any exception from the call only clears ws_sucesso. The Finally block closes the
                ' waiting indicator whether the call succeeds or fails, so the screen is never
                ' left blocked.
                tb1 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch exc As Exception
                ws_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wss = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The call is made on the client returned by criar_obj_web(0), not on the instance
                ' created on the line above.
                wss = criar_obj_web(0)
                tb1 = wss.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch exc As Exception
                ws_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Every thrown exception, not only a connection failure, ends here with the same
        ' connection message. The form stays open with the entered values so the user can try
        ' again.
        If ws_sucesso = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server's answer is read from the first row of tb1. When vf is False the change
            ' was refused, and mensagem holds the text shown through erro_comum; the grid table is
            ' left untouched and the form stays open.
            If tb1.Rows(0)("vf") = False Then
                erro_comum(tb1.Rows(0)("mensagem"))
            Else
                ' An insert appends a blank row and targets its index, Count - 1. For example,
                ' with 12 CFOP rows loaded, the new row is the 13th and is filled at index 12. An
                ' update targets the row index that wn_linhadev returns for frmNFE_cfop's
                ' GridView1.
                If stNFE.operacao = "I" Then
                    frmNFE_cfop.tbCFOP.Rows.Add()
                    linha = frmNFE_cfop.tbCFOP.Rows.Count - 1
                Else
                    linha = wn_linhadev(frmNFE_cfop.GridView1)
                End If

                ' Every column sent to the server is copied back from the same controls, so the
                ' list shows the saved values without a reload. A column added to the save has to
                ' be added here too, or the grid will go stale until the data is fetched again.
                With frmNFE_cfop.tbCFOP.Rows(linha)
                    .Item("codigo") = spCFOP.Value
                    .Item("descricao") = txtDescricao.Text
                    .Item("natureza") = txtNatureza.Text

                    .Item("devolucao") = optDevolucao.EditValue
                    ' This matches the fixed False sent to the server, so the grid and the stored
                    ' record agree.
                    .Item("cupomvinculado") = False
                    .Item("reduzPISCOFINS") = optReduzPISCOFINS.EditValue
                    .Item("entrada") = optMovimento.EditValue

                    .Item("N_icms_aliquota") = icms_n_aliquota.Value
                    .Item("N_icms_cst") = icms_n_cst.Text
                    .Item("N_ipi_aliquota") = ipi_n_aliquota.Value
                    .Item("N_ipi_cst") = ipi_n_cst.Text
                    .Item("N_pis_aliquota") = pis_n_aliquota.Value
                    .Item("N_pis_cst") = pis_n_cst.Text
                    .Item("N_cofins_aliquota") = cofins_n_aliquota.Value
                    .Item("N_cofins_cst") = cofins_n_cst.Text

                    .Item("S_icms_aliquota") = icms_s_aliquota.Value
                    .Item("S_icms_cst") = icms_s_cst.Text
                    .Item("S_ipi_aliquota") = ipi_s_aliquota.Value
                    .Item("S_ipi_cst") = ipi_s_cst.Text
                    .Item("S_pis_aliquota") = pis_s_aliquota.Value
                    .Item("S_pis_cst") = pis_s_cst.Text
                    .Item("S_cofins_aliquota") = cofins_s_aliquota.Value
                    .Item("S_cofins_cst") = cofins_s_cst.Text

                    .Item("N_icms_cstreducao") = icms_n_cstreducao.Text
                    .Item("N_ipi_cstreducao") = ipi_n_cstreducao.Text
                    .Item("N_pis_cstreducao") = pis_n_cstreducao.Text
                    .Item("N_cofins_cstreducao") = cofins_n_cstreducao.Text

                    .Item("S_icms_cstreducao") = icms_s_cstreducao.Text
                    .Item("S_ipi_cstreducao") = ipi_s_cstreducao.Text
                    .Item("S_pis_cstreducao") = pis_s_cstreducao.Text
                    .Item("S_cofins_cstreducao") = cofins_s_cstreducao.Text

                    .Item("optBaseNormalICMS") = optBaseNormalICMS.EditValue
                    .Item("optBaseNormalIPI") = optBaseNormalIPI.EditValue
                    .Item("optBaseNormalPIS") = optBaseNormalPIS.EditValue
                    .Item("optBaseNormalCOFINS") = optBaseNormalCOFINS.EditValue

                    .Item("optBaseSimplesICMS") = optBaseSimplesICMS.EditValue
                    .Item("optBaseSimplesIPI") = optBaseSimplesIPI.EditValue
                    .Item("optBaseSimplesPIS") = optBaseSimplesPIS.EditValue
                    .Item("optBaseSimplesCOFINS") = optBaseSimplesCOFINS.EditValue

                    .Item("optICMSTabelaNormal") = optICMSTabelaNormal.EditValue
                    .Item("optICMSTabelaSimples") = optICMSTabelaSimples.EditValue

                    ' The combo's EditValue is copied again here, the same value that was sent as
                    ' finNFE.
                    .Item("finNFE") = cmbFinalidade.EditValue

                    .Item("ICMSZero") = optPermiteICMSZero.EditValue

                    .Item("obs1normal") = Trim(txtObs1Normal.Text)
                    .Item("obs2normal") = Trim(txtObs2Normal.Text)
                    .Item("obs3normal") = Trim(txtObs3Normal.Text)
                    .Item("obs4normal") = Trim(txtObs4Normal.Text)

                    .Item("obs1simples") = Trim(txtObs1Simples.Text)
                    .Item("obs2simples") = Trim(txtObs2Simples.Text)
                    .Item("obs3simples") = Trim(txtObs3Simples.Text)
                    .Item("obs4simples") = Trim(txtObs4Simples.Text)

                    .Item("ibptnormal") = optIBPTNormal.EditValue
                    .Item("ibptsimples") = optIBPTSimples.EditValue

                    .Item("Sub_icms_aliquota") = icms_sub_aliquota.Value
                    .Item("Sub_icms_cst") = icms_sub_cst.Text
                    .Item("Sub_ipi_aliquota") = ipi_sub_aliquota.Value
                    .Item("Sub_ipi_cst") = ipi_sub_cst.Text
                    .Item("Sub_pis_aliquota") = pis_sub_aliquota.Value
                    .Item("Sub_pis_cst") = pis_sub_cst.Text
                    .Item("Sub_cofins_aliquota") = cofins_sub_aliquota.Value
                    .Item("Sub_cofins_cst") = cofins_sub_cst.Text

                    .Item("Sub_icms_cstreducao") = icms_sub_cstreducao.Text
                    .Item("Sub_ipi_cstreducao") = ipi_sub_cstreducao.Text
                    .Item("Sub_pis_cstreducao") = pis_sub_cstreducao.Text
                    .Item("Sub_cofins_cstreducao") = cofins_sub_cstreducao.Text

                    .Item("optBaseSubICMS") = optBaseSubICMS.EditValue
                    .Item("optBaseSubIPI") = optBaseSubIPI.EditValue
                    .Item("optBaseSubPIS") = optBaseSubPIS.EditValue
                    .Item("optBaseSubCOFINS") = optBaseSubCOFINS.EditValue

                    .Item("optICMSTabelaSub") = optICMSTabelaSub.EditValue
                    .Item("obs1sub") = Trim(txtObs1Sub.Text)
                    .Item("obs2sub") = Trim(txtObs2Sub.Text)
                    .Item("obs3sub") = Trim(txtObs3Sub.Text)
                    .Item("obs4sub") = Trim(txtObs4Sub.Text)
                    .Item("ibptsub") = optIBPTSub.EditValue

                    'reforma tributaria 2026 
                    .Item("exibir_IBSCBS") = optexibir_IBSCBS.EditValue
                    .Item("exibir_CSTReforma") = optexibir_CSTReforma.EditValue
                    .Item("IBSCBS_CST") = txtIBSCBS_CST.Text
                    .Item("IBSCBS_ClassTrib") = txtIBSCBS_ClassTrib.Text
                    ' The rates are copied from the calculator editors' EditValue here, while the
                    ' save above sent their Value.
                    .Item("aliquotaIBS") = calaliquotaIBS.EditValue
                    .Item("aliquotaCBS") = calaliquotaCBS.EditValue

                    .Item("N_cBenef") = txtN_cBenef.Text
                    .Item("S_cBenef") = txtS_cBenef.Text
                    .Item("Sub_cBenef") = txtSub_cBenef.Text

                    .Item("N_excluirbasePisCofins") = optN_excluirbasePisCofins.EditValue
                    .Item("S_excluirbasePisCofins") = optS_excluirbasePisCofins.EditValue
                    .Item("Sub_excluirbasePisCofins") = optSub_excluirbasePisCofins.EditValue

                End With

                ' AcceptChanges marks the added or edited row as unchanged. The server already
                ' holds the data, so the list table keeps no pending changes from this save.
                frmNFE_cfop.tbCFOP.AcceptChanges()
                ' The form is disposed only on a confirmed save. Every failure path above returns
                ' with the form still open.
                Me.Dispose()
            End If
        End If
    End Sub
End Class
