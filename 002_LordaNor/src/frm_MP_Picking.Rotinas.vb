Partial Public Class frm_MP_Picking

    ''' <summary>
    ''' Sums qtd and bipado over every item row into the two total labels. txtProduto_KeyPress
    ''' compares the text of those labels to decide when picking is complete. For example, items
    ''' with qtd 2 and 1 and bipado 1 and 1 show totals of 3 and 2.
    ''' </summary>
    Function ajustar_qtdtotal() As Boolean
        Dim wn_qtdtotal As Integer = 0
        Dim wn_bipadototal As Integer = 0
        For Each row As DataRow In dsTabelas.Tables("mp_pedidoitem").Rows
            wn_qtdtotal = wn_qtdtotal + row("qtd")
            wn_bipadototal = wn_bipadototal + row("bipado")
        Next
        lblqtdtot.Text = wn_qtdtotal
        lblbipadotot.Text = wn_bipadototal
        Return True
    End Function

    ' Marca como separada uma unidade do item cujo EAN, código de barras ou código próprio for o lido.
    Function buscar_produto(ByVal wc_codigo As String) As Boolean
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_pedidoitem").Rows.Count - 1
            Dim row As DataRow = dsTabelas.Tables("mp_pedidoitem").Rows(i)
            ' Appending "" turns a DBNull into an empty string before trimming. Rows are scanned
            ' in order, so when two rows share a code, the earlier row fills first.
            If Trim(row("codEAN") & "") = wc_codigo Or Trim(row("codbarras") & "") = wc_codigo Or Trim(row("codproprio") & "") = wc_codigo Then
                ' A matching row that is already fully read is skipped, and the scan moves on to
                ' later rows. The method returns False only when no row has a unit left for this
                ' code.
                If row("bipado") < row("qtd") Then
                    row("bipado") = row("bipado") + 1
                    ' The label name is built from the row index, so row 0 maps to lblbipado01,
                    ' matching the slot numbering in preencher_frame. A row past the tenth has no
                    ' label, so only the totals change.
                    Dim lbl() As Control = Me.Controls.Find("lblbipado" & Format(i + 1, "00"), True)
                    If lbl.Length > 0 Then lbl(0).Text = row("bipado")
                    ajustar_qtdtotal()
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ' Every unit read: the order leaves the picking list (picking_ok) and, where the parameters ask, goes to ENVIADO.
    Function finalizar_picking() As Boolean
        Dim tbatualiza As New DataTable("tabelas")
        Dim fdatualiza As New DataTable("campos")
        tabelas_IUD_criar(tbatualiza, fdatualiza)
        tabelas_IUD_inserirtabela(tbatualiza, "update", "mp_pedido", "codigo", stMarketPlace.codpedido)
        tabelas_IUD_inserircampo(fdatualiza, "mp_pedido", "picking_ok", "Bit", 0, Today, "", 0, True)
        ' Copies only the codigo column of mp_pedido into a new table for the batch status call.
        Dim tbPedidos As DataTable = dsTabelas.Tables("mp_pedido").DefaultView.ToTable(False, "codigo")
        Dim tb As DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbatualiza, fdatualiza, "", "", 0)
                ' The status call runs only when the update succeeded and wl_mudastatus is set.
                ' Its result replaces tb, so the later check reports on whichever call ran last.
                If tb.Rows(0)("vf") = True And wl_mudastatus Then tb = WebServiceLocal.frmMP_Auto_StatusEnviadoLote(wn_wregcliente, stUsuario.codigo, tbPedidos)
            Else
                Dim Service1 As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = Service1.atualizar_tabelas_padrao(wn_wregcliente, tbatualiza, fdatualiza, "", "", 0)
                If tb.Rows(0)("vf") = True And wl_mudastatus Then tb = Service1.frmMP_Auto_StatusEnviadoLote(wn_wregcliente, stUsuario.codigo, tbPedidos)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If
        ' The form closes only on full success. On failure it stays open, with the items still
        ' marked as read.
        Me.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' Fills the display lines of each danfe_etiqueta row: tax IDs, address, city and state, the
    ''' same for the customer from the d_ columns, and an optional total value line.
    ''' </summary>
    Public Function preencher_linhas_auxiliares() As Boolean
        Dim wn As Integer
        Dim ws As String
        For wn = 0 To dsTabelas.Tables("danfe_etiqueta").Rows.Count - 1
            With dsTabelas.Tables("danfe_etiqueta").Rows(wn)
                .Item("linha1") = "CNPJ: " & .Item("cnpj") & " - IE: " & .Item("ie")
                ws = .Item("tipologradouro") & " " & .Item("logradouro") & ", " & .Item("numero")
                ' The complement is appended only when it is not blank: "Rua X, 10" becomes "Rua
                ' X, 10 - Sala 2".
                If Trim(.Item("complemento")) <> "" Then
                    ws = ws & " - " & Trim(.Item("complemento"))
                End If
                .Item("linha2") = ws
                .Item("linha3") = Trim(.Item("cidade")) & " - " & Trim(.Item("estado"))
                ' A d_codpessoa of 1 selects the CPF. Any other value selects the CNPJ.
                If .Item("d_codpessoa") = 1 Then
                    .Item("linhacliente1") = "CPF: " & .Item("d_cpf")
                Else
                    .Item("linhacliente1") = "CNPJ: " & .Item("d_cnpj")
                End If
                .Item("linhacliente2") = Trim(.Item("d_logradouro")) & ", " & .Item("d_numero")
                .Item("linhacliente3") = Trim(.Item("d_cidade")) & " - " & Trim(.Item("d_estado"))
                ' Reads the first row of mp_parametros for every label. With "S", a tot_nota of
                ' 1234.5 shows as "R$ 1.234,50" under pt-BR. Any other value leaves the line
                ' empty.
                If dsTabelas.Tables("mp_parametros").Rows(0)("exibirvalordanfe") = "S" Then
                    .Item("linhavalor") = "Valor Total da Nota Fiscal: R$ " & Format(.Item("tot_nota"), "n2")
                Else
                    .Item("linhavalor") = ""
                End If
            End With
        Next
        Return True
    End Function

End Class
