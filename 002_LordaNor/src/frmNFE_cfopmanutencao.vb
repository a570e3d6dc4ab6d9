' Fills a CFOP maintenance form either with fixed starting values or with the values of one row of
' frmNFE_cfop.tbCFOP. On load, criar_finalidades first rebuilds the four-row DsNFE.nfe_finalidade
' table, then stNFE.operacao picks the branch: "I" resets every editor, and any other value reads
' the row at the index wn_linhadev returns for frmNFE_cfop.GridView1. The form shares state
' through stNFE and the frmNFE_cfop default instance, so both must be set up before this form
' loads. Each of ICMS, IPI, PIS and COFINS has a Normal, Simples and Sub set of editors, mirrored
' by N_, S_ and Sub_ columns.
Partial Public Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds DsNFE.nfe_finalidade as exactly four rows with codigo "1" to "4" stored as strings,
    ''' so repeated calls never leave duplicates. It always returns True, so callers get no failure
    ''' signal from the result.
    ''' </summary>
    Public Function criar_finalidades() As Boolean
        ' The clear must come first, because the fixed indexes 0 to 3 below assume each Add
        ' appends to an empty collection. With old rows left in place, Rows(0) would point at an
        ' old row and the newly added rows would stay blank.
        DsNFE.nfe_finalidade.Rows.Clear()
        DsNFE.nfe_finalidade.Rows.Add()
        ' Each Add is followed by writes to the row it just created, found by its position, so the
        ' order of the Add calls and the indexes must stay in step.
        DsNFE.nfe_finalidade.Rows(0).Item("codigo") = "1"
        DsNFE.nfe_finalidade.Rows(0).Item("descricao") = "NORMAL"
        DsNFE.nfe_finalidade.Rows.Add()
        DsNFE.nfe_finalidade.Rows(1).Item("codigo") = "2"
        DsNFE.nfe_finalidade.Rows(1).Item("descricao") = "COMPLEMENTAR"
        DsNFE.nfe_finalidade.Rows.Add()
        DsNFE.nfe_finalidade.Rows(2).Item("codigo") = "3"
        DsNFE.nfe_finalidade.Rows(2).Item("descricao") = "AJUSTE"
        DsNFE.nfe_finalidade.Rows.Add()
        DsNFE.nfe_finalidade.Rows(3).Item("codigo") = "4"
        DsNFE.nfe_finalidade.Rows(3).Item("descricao") = "DEVOLUÇÃO"
        Return True
    End Function


    ''' <summary>
    ''' Runs criar_finalidades before either branch so the finalidade rows exist before
    ''' cmbFinalidade receives "1" or the stored finNFE value.
    ''' </summary>
    Private Sub frmNFE_cfopmanutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        criar_finalidades()
        ' Only the exact string "I" takes the reset branch. Any other value, empty included, goes
        ' to the Else branch and needs a valid row in frmNFE_cfop.
        If stNFE.operacao = "I" Then
            ' The code editor is editable only here. The Else branch disables it and keeps the
            ' code loaded from the row.
            Me.spCFOP.Enabled = True
            Me.spCFOP.Value = 0
            Me.txtDescricao.Text = ""
            Me.txtNatureza.Text = ""
            Me.optMovimento.EditValue = False
            Me.optDevolucao.EditValue = False
            Me.optReduzPISCOFINS.EditValue = False
            ' Of the four flags, only optPermiteICMSZero starts True.
            Me.optPermiteICMSZero.EditValue = True
            ' Base defaults follow a fixed pattern. Every Normal option starts at 1 and every
            ' Simples option at 2. Among the Sub options only ICMS starts at 1, while IPI, PIS and
            ' COFINS start at 2.
            Me.optBaseNormalICMS.EditValue = 1
            Me.optBaseNormalIPI.EditValue = 1
            Me.optBaseNormalPIS.EditValue = 1
            Me.optBaseNormalCOFINS.EditValue = 1
            Me.optBaseSimplesICMS.EditValue = 2
            Me.optBaseSimplesIPI.EditValue = 2
            Me.optBaseSimplesPIS.EditValue = 2
            Me.optBaseSimplesCOFINS.EditValue = 2
            Me.optBaseSubICMS.EditValue = 1
            Me.optBaseSubIPI.EditValue = 2
            Me.optBaseSubPIS.EditValue = 2
            Me.optBaseSubCOFINS.EditValue = 2

            ' All twelve aliquota editors start at 0, and every cst and cstreducao text starts
            ' empty, grouped per tax as Normal, Simples and Sub.
            Me.icms_n_aliquota.Value = 0
            Me.icms_n_cst.Text = ""
            Me.icms_n_cstreducao.Text = ""
            Me.icms_s_aliquota.Value = 0
            Me.icms_s_cst.Text = ""
            Me.icms_s_cstreducao.Text = ""
            Me.icms_sub_aliquota.Value = 0
            Me.icms_sub_cst.Text = ""
            Me.icms_sub_cstreducao.Text = ""

            Me.ipi_n_aliquota.Value = 0
            Me.ipi_n_cst.Text = ""
            Me.ipi_n_cstreducao.Text = ""
            Me.ipi_s_aliquota.Value = 0
            Me.ipi_s_cst.Text = ""
            Me.ipi_s_cstreducao.Text = ""
            Me.ipi_sub_aliquota.Value = 0
            Me.ipi_sub_cst.Text = ""
            Me.ipi_sub_cstreducao.Text = ""

            Me.pis_n_aliquota.Value = 0
            Me.pis_n_cst.Text = ""
            Me.pis_n_cstreducao.Text = ""
            Me.pis_s_aliquota.Value = 0
            Me.pis_s_cst.Text = ""
            Me.pis_s_cstreducao.Text = ""
            Me.pis_sub_aliquota.Value = 0
            Me.pis_sub_cst.Text = ""
            Me.pis_sub_cstreducao.Text = ""


            Me.cofins_n_aliquota.Value = 0
            Me.cofins_n_cst.Text = ""
            Me.cofins_n_cstreducao.Text = ""
            Me.cofins_s_aliquota.Value = 0
            Me.cofins_s_cst.Text = ""
            Me.cofins_s_cstreducao.Text = ""
            Me.cofins_sub_aliquota.Value = 0
            Me.cofins_sub_cst.Text = ""
            Me.cofins_sub_cstreducao.Text = ""


            ' All three table options start at 1.
            optICMSTabelaNormal.EditValue = 1
            optICMSTabelaSimples.EditValue = 1
            optICMSTabelaSub.EditValue = 1

            ' Given as the string "1", the same form as the codigo of the first row created by
            ' criar_finalidades.
            cmbFinalidade.EditValue = "1"

            ' The twelve observation boxes, four per group, start empty.
            Me.txtObs1Normal.Text = ""
            Me.txtObs2Normal.Text = ""
            Me.txtObs3Normal.Text = ""
            Me.txtObs4Normal.Text = ""

            Me.txtObs1Simples.Text = ""
            Me.txtObs2Simples.Text = ""
            Me.txtObs3Simples.Text = ""
            Me.txtObs4Simples.Text = ""

            Me.txtObs1Sub.Text = ""
            Me.txtObs2Sub.Text = ""
            Me.txtObs3Sub.Text = ""
            Me.txtObs4Sub.Text = ""

            ' IBPT flags start False here and are read from IBPTNormal, IBPTSimples and IBPTSub in
            ' the Else branch.
            Me.optIBPTNormal.EditValue = False
            Me.optIBPTSimples.EditValue = False
            Me.optIBPTSub.EditValue = False

            'reforma
            Me.optexibir_IBSCBS.EditValue = 1
            ' The reform fields get fixed non-empty starting values: both exibir options 1, CST
            ' "000", ClassTrib "000001", and the Decimal literals 0.1 for IBS and 0.9 for CBS.
            ' Only the three cBenef boxes start empty.
            Me.optexibir_CSTReforma.EditValue = 1
            Me.txtIBSCBS_CST.Text = "000"
            Me.txtIBSCBS_ClassTrib.Text = "000001"
            Me.calaliquotaIBS.Value = 0.1D
            Me.calaliquotaCBS.Value = 0.9D
            Me.txtN_cBenef.Text = ""
            Me.txtS_cBenef.Text = ""
            Me.txtSub_cBenef.Text = ""

            ' The three exclusion flags start False, one per group.
            Me.optN_excluirbasePisCofins.EditValue = False
            Me.optS_excluirbasePisCofins.EditValue = False
            Me.optSub_excluirbasePisCofins.EditValue = False

        Else


            ' Disabled so the code shown stays the one read from the row below.
            Me.spCFOP.Enabled = False
            ' The row index comes from wn_linhadev applied to frmNFE_cfop.GridView1. Rows(...)
            ' throws if that index is outside tbCFOP, and every column named below must exist in
            ' the table.
            With frmNFE_cfop.tbCFOP.Rows(wn_linhadev(frmNFE_cfop.GridView1))
                ' Text targets receive the column values directly with no DBNull check, so those
                ' columns are expected to hold values. Editors set through EditValue or Value
                ' receive the Object as it is.
                Me.spCFOP.Value = .Item("codigo")
                Me.txtDescricao.Text = .Item("descricao")
                Me.txtNatureza.Text = .Item("natureza")
                ' Column names differ from control names here: entrada feeds optMovimento,
                ' devolucao optDevolucao, and ICMSZero optPermiteICMSZero.
                Me.optMovimento.EditValue = .Item("entrada")
                Me.optDevolucao.EditValue = .Item("devolucao")
                Me.optReduzPISCOFINS.EditValue = .Item("ReduzPISCOFINS")
                Me.optPermiteICMSZero.EditValue = .Item("ICMSZero")

                Me.optBaseNormalICMS.EditValue = .Item("optBaseNormalICMS")
                Me.optBaseNormalIPI.EditValue = .Item("optBaseNormalIPI")
                Me.optBaseNormalPIS.EditValue = .Item("optBaseNormalPIS")
                Me.optBaseNormalCOFINS.EditValue = .Item("optBaseNormalCOFINS")

                Me.optBaseSimplesICMS.EditValue = .Item("optBaseSimplesICMS")
                Me.optBaseSimplesIPI.EditValue = .Item("optBaseSimplesIPI")
                Me.optBaseSimplesPIS.EditValue = .Item("optBaseSimplesPIS")
                Me.optBaseSimplesCOFINS.EditValue = .Item("optBaseSimplesCOFINS")

                Me.optBaseSubICMS.EditValue = .Item("optBaseSubICMS")
                Me.optBaseSubIPI.EditValue = .Item("optBaseSubIPI")
                Me.optBaseSubPIS.EditValue = .Item("optBaseSubPIS")
                Me.optBaseSubCOFINS.EditValue = .Item("optBaseSubCOFINS")

                ' Column prefixes N_, S_ and Sub_ map to the _n_, _s_ and _sub_ parts of the
                ' control names. Keep this mapping in step with the reset branch so both cover the
                ' same editors.
                Me.icms_n_aliquota.Value = .Item("N_icms_aliquota")
                Me.icms_n_cst.Text = .Item("N_icms_cst")
                Me.icms_n_cstreducao.Text = .Item("N_icms_cstreducao")
                Me.icms_s_aliquota.Value = .Item("S_icms_aliquota")
                Me.icms_s_cst.Text = .Item("S_icms_cst")
                Me.icms_s_cstreducao.Text = .Item("S_icms_cstreducao")

                Me.icms_sub_aliquota.Value = .Item("Sub_icms_aliquota")
                Me.icms_sub_cst.Text = .Item("Sub_icms_cst")
                Me.icms_sub_cstreducao.Text = .Item("Sub_icms_cstreducao")

                Me.ipi_n_aliquota.Value = .Item("N_ipi_aliquota")
                Me.ipi_n_cst.Text = .Item("N_ipi_cst")
                Me.ipi_n_cstreducao.Text = .Item("N_ipi_cstreducao")
                Me.ipi_s_aliquota.Value = .Item("S_ipi_aliquota")
                Me.ipi_s_cst.Text = .Item("S_ipi_cst")
                Me.ipi_s_cstreducao.Text = .Item("S_ipi_cstreducao")

                Me.ipi_sub_aliquota.Value = .Item("Sub_ipi_aliquota")
                Me.ipi_sub_cst.Text = .Item("Sub_ipi_cst")
                Me.ipi_sub_cstreducao.Text = .Item("Sub_ipi_cstreducao")

                Me.pis_n_aliquota.Value = .Item("N_pis_aliquota")
                Me.pis_n_cst.Text = .Item("N_pis_cst")
                Me.pis_n_cstreducao.Text = .Item("N_pis_cstreducao")
                Me.pis_s_aliquota.Value = .Item("S_pis_aliquota")
                Me.pis_s_cst.Text = .Item("S_pis_cst")
                Me.pis_s_cstreducao.Text = .Item("S_pis_cstreducao")

                Me.pis_sub_aliquota.Value = .Item("Sub_pis_aliquota")
                Me.pis_sub_cst.Text = .Item("Sub_pis_cst")
                Me.pis_sub_cstreducao.Text = .Item("Sub_pis_cstreducao")

                Me.cofins_n_aliquota.Value = .Item("N_cofins_aliquota")
                Me.cofins_n_cst.Text = .Item("N_cofins_cst")
                Me.cofins_n_cstreducao.Text = .Item("N_cofins_cstreducao")
                Me.cofins_s_aliquota.Value = .Item("S_cofins_aliquota")
                Me.cofins_s_cst.Text = .Item("S_cofins_cst")
                Me.cofins_s_cstreducao.Text = .Item("S_cofins_cstreducao")

                Me.cofins_sub_aliquota.Value = .Item("Sub_cofins_aliquota")
                Me.cofins_sub_cst.Text = .Item("Sub_cofins_cst")
                Me.cofins_sub_cstreducao.Text = .Item("Sub_cofins_cstreducao")

                optICMSTabelaNormal.EditValue = .Item("optICMSTabelaNormal")
                optICMSTabelaSimples.EditValue = .Item("optICMSTabelaSimples")
                optICMSTabelaSub.EditValue = .Item("optICMSTabelaSub")

                ' The stored finNFE value goes straight into cmbFinalidade, the same editor the
                ' reset branch sets to "1".
                cmbFinalidade.EditValue = .Item("finNFE")


                ' Obs columns map one to one onto the twelve observation boxes by number and
                ' group.
                Me.txtObs1Normal.Text = .Item("Obs1Normal")
                Me.txtObs2Normal.Text = .Item("Obs2Normal")
                Me.txtObs3Normal.Text = .Item("Obs3Normal")
                Me.txtObs4Normal.Text = .Item("Obs4Normal")

                Me.txtObs1Simples.Text = .Item("Obs1Simples")
                Me.txtObs2Simples.Text = .Item("Obs2Simples")
                Me.txtObs3Simples.Text = .Item("Obs3Simples")
                Me.txtObs4Simples.Text = .Item("Obs4Simples")

                Me.txtObs1Sub.Text = .Item("Obs1Sub")
                Me.txtObs2Sub.Text = .Item("Obs2Sub")
                Me.txtObs3Sub.Text = .Item("Obs3Sub")
                Me.txtObs4Sub.Text = .Item("Obs4Sub")


                Me.optIBPTNormal.EditValue = .Item("IBPTNormal")
                Me.optIBPTSimples.EditValue = .Item("IBPTSimples")
                Me.optIBPTSub.EditValue = .Item("IBPTSub")


                ' Reform values are read back into the same editors the reset branch seeds,
                ' including aliquotaIBS and aliquotaCBS into the calc editors.
                Me.optexibir_IBSCBS.EditValue = .Item("exibir_IBSCBS")
                Me.optexibir_CSTReforma.EditValue = .Item("exibir_CSTReforma")
                Me.txtIBSCBS_CST.Text = .Item("IBSCBS_CST")
                Me.txtIBSCBS_ClassTrib.Text = .Item("IBSCBS_ClassTrib")
                Me.calaliquotaIBS.Value = .Item("aliquotaIBS")
                Me.calaliquotaCBS.Value = .Item("aliquotaCBS")
                Me.txtN_cBenef.Text = .Item("N_cBenef")
                Me.txtS_cBenef.Text = .Item("S_cBenef")
                Me.txtSub_cBenef.Text = .Item("Sub_cBenef")


                ' These three flags close the mapping. Every editor set in the reset branch is
                ' also set in this branch, so a field added to one branch needs adding to the
                ' other.
                Me.optN_excluirbasePisCofins.EditValue = .Item("N_excluirbasePisCofins")
                Me.optS_excluirbasePisCofins.EditValue = .Item("S_excluirbasePisCofins")
                Me.optSub_excluirbasePisCofins.EditValue = .Item("Sub_excluirbasePisCofins")

            End With
        End If

    End Sub
End Class
