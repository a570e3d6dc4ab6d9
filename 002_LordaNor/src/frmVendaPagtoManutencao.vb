''' <summary>
''' Edits one payment method record, either creating a new one or changing the row selected in
''' frmVendaPagto's grid, depending on VariaveisPublicas.wc_operacao. Load fills four lookup tables
''' (groups, coupon descriptions, active stores, acquirers) and binds them, then sets defaults or
''' copies the selected row into the controls. Confirm validates the description and coupon choice,
''' then calls gravar_i or gravar_u. Both send the fields plus a table of every loaded store code to
''' the local or SOAP service, and read row 0 of the reply for a "vf" success flag and a "mensagem"
''' text. On success the form disposes itself; gravar_u also copies the values back into the
''' caller's row.
''' </summary>
Public Class frmVendaPagtoManutencao
    Dim tbvenda_pagtogrupo As New DataTable
    Dim tbvenda_pagtocupom As New DataTable
    Dim tbLoja As New DataTable
    Dim tbAdquirente As New DataTable

    Private Sub frmVendaPagtoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lookups must load before any control is filled: the insert defaults below read row 0 of
        ' two of these tables.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Only the user described as "VELMEREX" may edit the payment ID. Everyone else sees it
        ' read-only, and the loaded or empty value is sent back unchanged.
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            fraID.Enabled = True
        Else
            fraID.Enabled = False
        End If

        ' "I" means a new record, so controls get defaults. Any other value edits the grid row
        ' that is currently selected in frmVendaPagto.
        If VariaveisPublicas.wc_operacao = "I" Then
            txtDescricao.Text = ""
            ' Row 0 is safe to read here, because carregar_dataset returns False when either table
            ' is empty.
            LookUpEdit1.EditValue = tbvenda_pagtocupom.Rows(0).Item("descricao")
            LookUpEdit2.EditValue = tbvenda_pagtogrupo.Rows(0).Item("codigo")
            optPagaComissao.EditValue = "S" 'sempre SIM
            calDesconto.Value = 0
            optPermiteAcumulado.EditValue = True
            txtID.Text = ""
            txtSitef.Text = ""
            optSolicitaNSU.EditValue = False
            cmbAdquirente.EditValue = 0
            cmbSistemaTef.EditValue = 0
        Else
            With frmVendaPagto.tbvenda_pagto.Rows(Rotinas.wn_linhadev(frmVendaPagto.GridView1))
                ' A payment with a nonzero cashback value shows its discount as 0 and locks the
                ' field. Saving an edit then writes 0 into descontoforma.
                If .Item("cashback") <> 0 Then
                    calDesconto.Value = 0
                    calDesconto.Enabled = False
                Else
                    calDesconto.Value = CDec(.Item("descontoforma"))
                    calDesconto.Enabled = True
                End If
                txtDescricao.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("descricao_cupom")
                LookUpEdit2.EditValue = .Item("cod_grupo")
                optPagaComissao.EditValue = .Item("pagacomissao")
                txtID.Text = .Item("IDpagto")
                optPermiteAcumulado.EditValue = .Item("descontoacumulado")
                txtSitef.Text = .Item("cod_tef")
                optSolicitaNSU.EditValue = .Item("solicitaNSU")
                cmbAdquirente.EditValue = .Item("cod_adm")
                cmbSistemaTef.EditValue = .Item("cod_sistematef")
            End With
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when all four tables arrive non-empty and are bound. On any empty table or
    ''' exception it shows an error and returns False, and Load then disposes the form.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbvenda_pagtogrupo.Rows.Clear()
        tbvenda_pagtocupom.Rows.Clear()
        tbLoja.Rows.Clear()
        tbAdquirente.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the in-process WebServiceLocal. Any other access type builds a SOAP client
            ' through criar_obj_web(0). Both paths call the same operations with the same
            ' arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbvenda_pagtogrupo = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtogrupo", "codigo")
                tbvenda_pagtocupom = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtocupom", "codigo")
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(VariaveisPublicas.wn_wregcliente)
                tbAdquirente = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "co_adm", "codigo")
            Else
                Dim local As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                local = criar_obj_web(0)
                tbvenda_pagtogrupo = local.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtogrupo", "codigo")
                tbvenda_pagtocupom = local.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "venda_pagtocupom", "codigo")
                tbLoja = local.dsCadastros_loja_resumo_ativas(VariaveisPublicas.wn_wregcliente)
                tbAdquirente = local.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "co_adm", "codigo")
            End If

            fechar_aguardando()

            ' Or does not short-circuit, so every table is checked, but one empty table is enough
            ' to fail.
            If tb_Vazia(tbvenda_pagtogrupo) Or tb_Vazia(tbvenda_pagtocupom) Or tb_Vazia(tbLoja) Or tb_Vazia(tbAdquirente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after validation, so the lookups never bind to an empty table.
            VendapagtogrupoBindingSource.DataSource = tbvenda_pagtogrupo
            VendapagtocupomBindingSource.DataSource = tbvenda_pagtocupom
            LojaBindingSource.DataSource = tbLoja
            CoadmBindingSource.DataSource = tbAdquirente

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, because an exception skips the
            ' fechar_aguardando call inside the Try.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes without saving; wl_confirma is left as it was.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming is written back to the controls, so the length check and the saved values both
        ' use the trimmed text.
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtSitef.Text = Trim(txtSitef.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da forma de pagamento.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' For example, "  PX " trims to "PX", which has length 2 and is rejected.
        If Len(txtDescricao.Text) < 3 Then
            mensagem("Atenção!", "Descrição deve ter pelo menos 3 caracteres.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' ItemIndex is negative when no coupon description is selected. The group and acquirer
        ' lookups are not checked.
        If LookUpEdit1.ItemIndex < 0 Then
            mensagem("Atenção!", "Informe a descrição para o cupom fiscal.")
            LookUpEdit1.Focus()
            Exit Sub
        End If

        ' The form closes only when the save returns True. On failure it stays open with the
        ' user's input kept.
        If VariaveisPublicas.wc_operacao = "I" Then
            If gravar_i() Then Me.Dispose()
        Else
            If gravar_u() Then Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new payment method. The stores table holds every row from tbLoja, so the new
    ''' method is linked to all active stores. Only the caller's wl_confirma flag is touched
    ''' locally; no row is added to frmVendaPagto's table.
    ''' </summary>
    Function gravar_i() As Boolean

        'monta tabela de lojas q o grupo participa
        Dim dtlojas As New DataTable("lojas")
        dtlojas.Columns.Add("codigo", GetType(Integer))
        Dim n As Integer
        For n = 0 To tbLoja.Rows.Count - 1
            dtlojas.Rows.Add()
            dtlojas.Rows(n).Item("codigo") = tbLoja.Rows(n).Item("codigo")
        Next
        ' AcceptChanges leaves the built rows in the Unchanged state before the table is passed to
        ' the service.
        dtlojas.AcceptChanges()
        Dim vf As Boolean = True
        Dim tb As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmVendaPagtoManutencao_GravaINovo(VariaveisPublicas.wn_wregcliente, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue, dtlojas, optPagaComissao.EditValue, txtID.Text, CSng(calDesconto.Value), optPermiteAcumulado.EditValue, txtSitef.Text, optSolicitaNSU.EditValue, cmbAdquirente.EditValue, cmbSistemaTef.EditValue)
            Catch ex As Exception
                ' Any exception in the call, including connection errors, counts as a connection
                ' failure, and the exception text is dropped.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim local As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                local = criar_obj_web(0)
                'condições da Web
                tb = local.frmVendaPagtoManutencao_GravaINovo(VariaveisPublicas.wn_wregcliente, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue, dtlojas, optPagaComissao.EditValue, txtID.Text, CSng(calDesconto.Value), optPermiteAcumulado.EditValue, txtSitef.Text, optSolicitaNSU.EditValue, cmbAdquirente.EditValue, cmbSistemaTef.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The service reports success in column "vf" of row 0. When it is False, the server's own
        ' "mensagem" text is shown.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        ' This is set only after the server confirms the save.
        VariaveisPublicas.wl_confirma = True

        Return True
    End Function

    ''' <summary>
    ''' Updates the selected payment method after the user confirms. It uses the same fields and
    ''' store table as gravar_i, plus the record's "codigo".
    ''' </summary>
    Function gravar_u() As Boolean
        ' Declining the prompt returns False, so the form stays open.
        If Not confirma("Alterar", "Confirma alterações da Forma de Pagamento ?") Then
            Return False
        End If

        'monta tabela de lojas q o grupo participa
        Dim dtlojas As New DataTable("lojas")
        dtlojas.Columns.Add("codigo", GetType(Integer))
        Dim n As Integer
        For n = 0 To tbLoja.Rows.Count - 1
            dtlojas.Rows.Add()
            dtlojas.Rows(n).Item("codigo") = tbLoja.Rows(n).Item("codigo")
        Next
        dtlojas.AcceptChanges()

        ' The key is read from the grid's current row. Selection must not change between Load and
        ' save, or a different record would be targeted.
        Dim cod As Integer = frmVendaPagto.tbvenda_pagto.Rows(Rotinas.wn_linhadev(frmVendaPagto.GridView1)).Item("codigo")

        Dim vf As Boolean = True
        Dim tb As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmVendaPagtoManutencao_GravaUNovo(VariaveisPublicas.wn_wregcliente, cod, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue, dtlojas, optPagaComissao.EditValue, txtID.Text, CSng(calDesconto.Value), optPermiteAcumulado.EditValue, txtSitef.Text, optSolicitaNSU.EditValue, cmbAdquirente.EditValue, cmbSistemaTef.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim local As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                local = criar_obj_web(0)
                'condições da Web
                tb = local.frmVendaPagtoManutencao_GravaUNovo(VariaveisPublicas.wn_wregcliente, cod, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue, dtlojas, optPagaComissao.EditValue, txtID.Text, CSng(calDesconto.Value), optPermiteAcumulado.EditValue, txtSitef.Text, optSolicitaNSU.EditValue, cmbAdquirente.EditValue, cmbSistemaTef.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        ' Once the server accepts the update, the local row is updated by hand, so the grid shows
        ' the new values without reloading.
        VariaveisPublicas.wl_confirma = True
        'atualiza tabela de pagtos
        With frmVendaPagto.tbvenda_pagto.Rows(Rotinas.wn_linhadev(frmVendaPagto.GridView1))
            .Item("descricao") = txtDescricao.Text
            .Item("descricao_cupom") = LookUpEdit1.EditValue
            .Item("cod_grupo") = LookUpEdit2.EditValue
            .Item("pagacomissao") = optPagaComissao.EditValue
            .Item("IDpagto") = txtID.Text
            .Item("descontoforma") = calDesconto.Value
            .Item("descontoacumulado") = optPermiteAcumulado.EditValue
            .Item("cod_tef") = txtSitef.Text
            .Item("solicitaNSU") = optSolicitaNSU.EditValue
            .Item("cod_adm") = cmbAdquirente.EditValue
            .Item("cod_sistematef") = cmbSistemaTef.EditValue
        End With
        ' AcceptChanges marks these local edits as committed, so the table does not hold them as
        ' pending changes.
        frmVendaPagto.tbvenda_pagto.AcceptChanges()

        Return True
    End Function
End Class
