' Validates, copies and recalculates the NF-e open in this form. Items live in two places:
' dsNota's nfe_itens, which is what gets written, and the grid's typed table DsNFE.nfe_itens,
' which the user edits. transfere_itens_editar and transfere_itens copy between them through
' acrescentar_itens. consiste_campos and consiste_lista_ncm check the header and the grid's items
' and stop at the first problem. acerta_valores reads the grid's items and writes the item taxes
' and the totals of dsNota's nfe_cabec. Both acerta_valores and troca_estado take their rates from
' the first row of dsNota's nfe_cfop, the store's cod_regime, and wl_semaliquotaicms.
Partial Public Class frmNFE_Nota
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies the items read with the note (dsNota nfe_itens) into the grid's table (DsNFE.nfe_itens).
    ''' </summary>
    Public Function transfere_itens_editar() As Boolean
        ' Clearing first makes the copy a replacement, so calling this twice does not duplicate
        ' the items.
        DsNFE.nfe_itens.Rows.Clear()
        acrescentar_itens(dsNota.Tables("nfe_itens"), DsNFE.nfe_itens)
        Return True
    End Function

    ''' <summary>
    ''' Copies the grid's items back into dsNota nfe_itens, which frmNFE_NotaSalvar writes.
    ''' </summary>
    Public Function transfere_itens() As Boolean
        ' Any exception during the copy is shown and turned into False; transfere_itens_editar has
        ' no handler, so its exceptions reach its caller.
        Try
            dsNota.Tables("nfe_itens").Rows.Clear()
            acrescentar_itens(DsNFE.nfe_itens, dsNota.Tables("nfe_itens"))
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ' Appends a copy of every item of tbOrigem to tbDestino.
    Private Sub acrescentar_itens(tbOrigem As DataTable, tbDestino As DataTable)
        For Each rw As DataRow In tbOrigem.Rows
            Dim rwi As DataRow = tbDestino.NewRow
            copiar_campos_item(rw, rwi)
            tbDestino.Rows.Add(rwi)
        Next
        ' Marks the copied rows as Unchanged, so the destination holds no pending Added rows after
        ' the copy.
        tbDestino.AcceptChanges()
    End Sub

    ' Columns present in both rows, except the keys.
    Private Sub copiar_campos_item(rwOrigem As DataRow, rwDestino As DataRow)
        For Each col As DataColumn In rwDestino.Table.Columns
            ' Keys are skipped so the destination row keeps its own codigo and cod_cabec values.
            ' Columns found only in the destination keep their defaults.
            If col.ColumnName.ToLower <> "codigo" And col.ColumnName.ToLower <> "cod_cabec" And rwOrigem.Table.Columns.Contains(col.ColumnName) Then
                rwDestino(col.ColumnName) = rwOrigem(col.ColumnName)
            End If
        Next
    End Sub

    Public Function consiste_campos() As Boolean
        ' Edits still in the fields go to the rows first.
        Me.ValidateChildren()
        NfeitensBindingSource.EndEdit()
        NfecabecBindingSource.EndEdit()

        Dim n As Integer
        With dsNota.Tables("nfe_cabec").Rows(0)
            If Trim(.Item("natop") & "") = "" Then
                mensagem("Atenção!", "Informe a natureza da operação.")
                Return False
            End If
            If Trim(.Item("d_razaonfe") & "") = "" Then
                mensagem("Atenção!", "Informe o destinatário.")
                txtRazao.Focus()
                Return False
            End If
            ' A d_codpessoa of 1 has the CPF checked; any other value has the CNPJ checked.
            If .Item("d_codpessoa") = 1 Then
                If Not Valida_CPF(.Item("d_cpf") & "") Then
                    mensagem("Atenção!", "CPF do destinatário inválido.")
                    txtCPF.Focus()
                    Return False
                End If
            Else
                If Not Valida_CNPJ(.Item("d_cnpj") & "") Then
                    mensagem("Atenção!", "CNPJ do destinatário inválido.")
                    txtCNPJ.Focus()
                    Return False
                End If
            End If
            ' Digits are counted after formatting is stripped, so "01310-100" passes with 8.
            If Len(retorna_so_numeros(.Item("d_cep") & "")) <> 8 Then
                mensagem("Atenção!", "Informe o CEP completo, com 8 dígitos.")
                txtCEP.Focus()
                Return False
            End If
            If Trim(.Item("d_logradouro") & "") = "" Or Trim(.Item("d_numero") & "") = "" Or Trim(.Item("d_bairro") & "") = "" Or Trim(.Item("d_cidade") & "") = "" Then
                mensagem("Atenção!", "Endereço do destinatário incompleto.")
                txtLogradouro.Focus()
                Return False
            End If
            If Trim(.Item("d_estado") & "") = "" Then
                mensagem("Atenção!", "Informe o estado do destinatário.")
                cmbEstado.Focus()
                Return False
            End If
            ' OrElse keeps a DBNull from reaching the comparison with 0.
            If IsDBNull(.Item("d_cidadeibge")) OrElse .Item("d_cidadeibge") = 0 Then
                mensagem("Atenção!", "Informe o código IBGE da cidade.")
                SpinEdit1.Focus()
                Return False
            End If
            ' The phone is optional and is checked only when it is filled in.
            If Trim(.Item("d_fone") & "") <> "" And Not TelefoneValido(.Item("d_fone") & "") Then
                mensagem("Atenção!", "Telefone do destinatário inválido.")
                txtFone.Focus()
                Return False
            End If
        End With

        If DsNFE.nfe_itens.Rows.Count = 0 Then
            mensagem("Atenção!", "A nota não tem itens.")
            Return False
        End If
        For n = 0 To DsNFE.nfe_itens.Rows.Count - 1
            With DsNFE.nfe_itens.Rows(n)
                If Trim(.Item("codigoproduto") & "") = "" Or Trim(.Item("descricaoproduto") & "") = "" Or Trim(.Item("unidadeproduto") & "") = "" Then
                    mensagem("Atenção!", "Item " & n + 1 & ": informe código, descrição e unidade.")
                    Return False
                End If
                ' valor_item turns null or blank into 0, so an item with no quantity or price
                ' fails here.
                If valor_item(DsNFE.nfe_itens.Rows(n), "qtd") <= 0 Or valor_item(DsNFE.nfe_itens.Rows(n), "precobruto") <= 0 Then
                    mensagem("Atenção!", "Item " & n + 1 & ": quantidade e preço devem ser maiores que zero.")
                    Return False
                End If
                ' The per-unit discount must stay below the unit gross price; equal also fails,
                ' e.g. price 10 with discount 10.
                If valor_item(DsNFE.nfe_itens.Rows(n), "desconto") >= valor_item(DsNFE.nfe_itens.Rows(n), "precobruto") Then
                    mensagem("Atenção!", "Item " & n + 1 & ": desconto maior que o preço.")
                    Return False
                End If
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Every item needs an 8-digit NCM that the NCM service knows; each NCM is asked once.
    ''' </summary>
    Public Function consiste_lista_ncm() As Boolean
        ' Holds the NCMs already accepted, so three items sharing one NCM cause one validar_ncm
        ' call.
        Dim lista As New List(Of String)
        Dim n As Integer
        For n = 0 To DsNFE.nfe_itens.Rows.Count - 1
            Dim wc_ncm As String = Trim(DsNFE.nfe_itens.Rows(n)("ncm") & "")
            If Len(wc_ncm) <> 8 Or Not IsNumeric(wc_ncm) Then
                mensagem("Atenção!", "Item " & n + 1 & ": NCM deve ter 8 dígitos.")
                Return False
            End If
            If Not lista.Contains(wc_ncm) Then
                If Not validar_ncm(wc_ncm) Then
                    mensagem("Atenção!", "Item " & n + 1 & ": NCM " & wc_ncm & " não é válido.")
                    Return False
                End If
                lista.Add(wc_ncm)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Works out each item's values and taxes from the CFOP of the store's regime (3 normal, 1 simples,
    ''' 2 substituicao), then the note's totals, as frmMP_EmitirNFE.calcular_impostos does.
    ''' </summary>
    Public Function acerta_valores() As Boolean
        Try
            Dim wn_regime As Integer = dsNota.Tables("loja").Rows(0)("cod_regime")
            ' Chooses the CFOP column set. Regime 1 gives "S_", as in S_icms_cst; 2 gives "Sub_";
            ' any other value gives "N_".
            Dim wc_prefixo As String = If(wn_regime = 1, "S_", If(wn_regime = 2, "Sub_", "N_"))
            Dim tbCFOP As DataTable = dsNota.Tables("nfe_cfop")
            Dim cf As DataRow = tbCFOP.Rows(0)
            Dim wn_qtd, wn_liquido, wn_base, wn_icms As Decimal
            Dim wn_tot_desconto, wn_tot_produtos, wn_tot_bruto, wn_tot_bc, wn_tot_icms, wn_tot_ipi, wn_tot_pis, wn_tot_cofins, wn_voutras, wn_ibpt As Decimal

            For Each rw As DataRow In DsNFE.nfe_itens.Rows
                wn_qtd = valor_item(rw, "qtd")
                ' Example: precobruto 100, desconto 10, qtd 3 gives precoliquido 90, totalproduto
                ' 270 and totalprodutobruto 300.
                wn_liquido = Math.Round(valor_item(rw, "precobruto") - valor_item(rw, "desconto"), 2)
                rw("precoliquido") = wn_liquido
                rw("totalproduto") = Math.Round(wn_liquido * wn_qtd, 2)
                rw("totalprodutobruto") = Math.Round(valor_item(rw, "precobruto") * wn_qtd, 2)
                ' Null reductions, other values and IBPT are written back as 0, so the arithmetic
                ' on the row's own values below never meets DBNull.
                rw("reducaobase") = valor_item(rw, "reducaobase")
                rw("voutras") = valor_item(rw, "voutras")
                rw("vl_ibpt") = valor_item(rw, "vl_ibpt")
                If Trim(rw("origemproduto") & "") = "" Then rw("origemproduto") = "0"

                ' ICMS base: the net price less the % reduction.
                rw("baseicmsunitario") = Math.Round(wn_liquido * (100 - rw("reducaobase")) / 100, 4)
                rw("baseicmstotal") = Math.Round(rw("baseicmsunitario") * wn_qtd, 2)
                ' The note's freight joins the ICMS base of the first item only (less its % reduction), as frmMP_EmitirNFE does.
                If rw Is DsNFE.nfe_itens.Rows(0) Then rw("baseicmstotal") += Math.Round(nulo_zero(dsNota.Tables("nfe_cabec").Rows(0)("tot_frete")) * (100 - rw("reducaobase")) / 100, 2)
                ' With wl_semaliquotaicms set, the ICMS rate is 0 on every item, whatever the row
                ' held.
                rw("P_icms_aliquota") = If(wl_semaliquotaicms, 0, valor_item(rw, "P_icms_aliquota"))
                ' The reduction CST is used only when the item has a reduction and the CFOP has a
                ' reduction CST filled in; otherwise the plain CST is used.
                If rw("reducaobase") <> 0 And Trim(cf(wc_prefixo & "icms_cstreducao") & "") <> "" Then
                    rw("P_icms_cst") = cf(wc_prefixo & "icms_cstreducao")
                Else
                    rw("P_icms_cst") = cf(wc_prefixo & "icms_cst")
                End If
                ' Simples takes ICMS on the product total, the others on the ICMS base.
                wn_base = If(wn_regime = 1, rw("totalproduto"), rw("baseicmstotal"))
                ' Example: simples, totalproduto 270, rate 18 gives 270 × 18 / 100 = 48.6 before
                ' truncar.
                wn_icms = RotinasNFE.truncar(wn_base * rw("P_icms_aliquota") / 100)
                rw("P_icms_valor") = wn_icms

                rw("P_ipi_aliquota") = nulo_zero(cf(wc_prefixo & "ipi_aliquota"))
                ' Under simples, IPI never takes the reduction CST, even for a reduced item.
                If rw("reducaobase") <> 0 And wn_regime <> 1 And Trim(cf(wc_prefixo & "ipi_cstreducao") & "") <> "" Then
                    rw("P_ipi_cst") = cf(wc_prefixo & "ipi_cstreducao")
                Else
                    rw("P_ipi_cst") = cf(wc_prefixo & "ipi_cst")
                End If
                ' IPI uses the other base from ICMS: simples takes baseicmstotal, the other
                ' regimes totalproduto.
                wn_base = If(wn_regime = 1, rw("baseicmstotal"), rw("totalproduto"))
                rw("P_ipi_valor") = RotinasNFE.truncar(wn_base * rw("P_ipi_aliquota") / 100)

                ' One base serves both PIS and COFINS. It comes from the CFOP table, the regime,
                ' this item's ICMS and both totals, and the reduction.
                wn_base = NFeRotinas.retorna_BC_PIS_COFINS(tbCFOP, wn_regime, wn_icms, rw("baseicmstotal"), rw("totalproduto"), rw("reducaobase"))
                rw("P_pis_aliquota") = nulo_zero(cf(wc_prefixo & "pis_aliquota"))
                rw("P_pis_cst") = cf(wc_prefixo & "pis_cst")
                rw("P_pis_valor") = RotinasNFE.truncar(wn_base * rw("P_pis_aliquota") / 100)
                rw("P_cofins_aliquota") = nulo_zero(cf(wc_prefixo & "cofins_aliquota"))
                rw("P_cofins_cst") = cf(wc_prefixo & "cofins_cst")
                rw("P_cofins_valor") = Math.Round(wn_base * rw("P_cofins_aliquota") / 100, 2)

                ' Total discount is the per-unit discount times the quantity, e.g. 10 × 3 = 30.
                wn_tot_desconto += valor_item(rw, "desconto") * wn_qtd
                wn_tot_produtos += rw("totalproduto")
                wn_tot_bruto += CDec(rw("totalprodutobruto"))
                wn_tot_bc += rw("baseicmstotal")
                ' Each item's tax is rounded to 2 places before it is summed, so the header totals
                ' are sums of rounded values.
                wn_tot_icms += Math.Round(rw("P_icms_valor"), 2)
                wn_tot_ipi += Math.Round(rw("P_ipi_valor"), 2)
                wn_tot_pis += Math.Round(rw("P_pis_valor"), 2)
                wn_tot_cofins += Math.Round(rw("P_cofins_valor"), 2)
                wn_voutras += rw("voutras")
                wn_ibpt += Math.Round(rw("vl_ibpt"), 2)
            Next
            DsNFE.nfe_itens.AcceptChanges()

            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_frete") = nulo_zero(.Item("tot_frete"))
                .Item("tot_desconto") = wn_tot_desconto
                ' tot_produtos holds the gross total (300 in the example), while tot_nota below is
                ' built on the net totalproduto (270).
                .Item("tot_produtos") = wn_tot_bruto
                .Item("tot_bc") = wn_tot_bc
                .Item("tot_icms") = wn_tot_icms
                .Item("tot_ipi") = wn_tot_ipi
                .Item("tot_pis") = wn_tot_pis
                .Item("tot_cofins") = wn_tot_cofins
                .Item("voutras") = wn_voutras
                .Item("tot_ibpt") = wn_ibpt
                ' The discount is already inside totalproduto.
                .Item("tot_nota") = wn_tot_produtos + .Item("tot_frete") + wn_tot_ipi + wn_voutras
                ' Flags the carrier as undefined when stNFE has no carrier code.
                .Item("transp_indefinido") = (stNFE.codtransportadora = 0)
            End With
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Function valor_item(rw As DataRow, wc_campo As String) As Decimal
        Return nulo_zero(rw(wc_campo))
    End Function

    Private Function nulo_zero(vl As Object) As Decimal
        ' Nothing, DBNull and blank text all count as 0. Other text goes through CDec, which
        ' throws when the text is not numeric; acerta_valores catches that and shows it.
        If IsDBNull(vl) OrElse vl Is Nothing OrElse Trim(vl & "") = "" Then Return 0
        Return CDec(vl)
    End Function

    ''' <summary>
    ''' With the recipient's state known, opens the items for editing and puts the state's ICMS rate on
    ''' the items added from now on and on every item there is. With wl_perguntar the user confirms
    ''' first; nothing is asked when no item would change.
    ''' </summary>
    Public Function troca_estado(wc_estado As String, wl_perguntar As Boolean) As Boolean
        Dim wn_aliquota As Decimal = aliquota_icms_estado(Trim(wc_estado & ""))
        XtraTabPage3.Enabled = True
        ' Items added later start with this state's rate through the column default.
        DsNFE.nfe_itens.P_icms_aliquotaColumn.DefaultValue = wn_aliquota
        If DsNFE.nfe_itens.Rows.Count = 0 Then Return True
        ' Finds items whose rate is null or differs from the new one; when there are none, nothing
        ' changes and nothing is asked. Str writes a dot decimal separator, which DataTable filter
        ' expressions expect.
        If DsNFE.nfe_itens.Select("P_icms_aliquota is null or P_icms_aliquota<>" & Str(wn_aliquota)).Length = 0 Then Return True
        If wl_perguntar Then
            ' Declining returns False with the items untouched. The tab is still enabled, and the
            ' new default still applies to items added later.
            If Not confirma("Estado", "Aplicar " & Format(wn_aliquota, "0.00") & "% de ICMS (" & wc_estado & ") em todos os itens ?") Then Return False
        End If
        For Each rw As DataRow In DsNFE.nfe_itens.Rows
            rw("P_icms_aliquota") = wn_aliquota
        Next
        DsNFE.nfe_itens.AcceptChanges()
        Return True
    End Function

    ' As frmMP_EmitirNFE.devolve_aliquota_icms: the state table or the CFOP's fixed rate; 0 on failure.
    Private Function aliquota_icms_estado(wc_estado As String) As Decimal
        If wl_semaliquotaicms Then Return 0
        Try
            Dim cf As DataRow = dsNota.Tables("nfe_cfop").Rows(0)
            ' Regime 3 is normal and 1 is simples; each uses the state table's icms for the
            ' state's sigla when its optICMSTabela flag is 1, otherwise the CFOP's fixed rate.
            ' Regime 2 always uses the fixed rate. Other regimes and any exception give 0.
            Select Case dsNota.Tables("loja").Rows(0)("cod_regime")
                Case 3
                    If cf("optICMSTabelaNormal") = 1 Then Return find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                    Return cf("N_icms_aliquota")
                Case 1
                    If cf("optICMSTabelaSimples") = 1 Then Return find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                    Return cf("S_icms_aliquota")
                Case 2
                    Return cf("Sub_icms_aliquota")
            End Select
        Catch ex As Exception
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' NF-e phone: 6 to 14 digits once the formatting is taken out.
    ''' </summary>
    Public Function TelefoneValido(wc_fone As String) As Boolean
        Dim wc_numeros As String = retorna_so_numeros(wc_fone & "")
        ' Example: "(11) 1234-5678" leaves 10 digits and is valid; 5 digits or 15 digits is not.
        Return Len(wc_numeros) >= 6 And Len(wc_numeros) <= 14
    End Function

End Class
