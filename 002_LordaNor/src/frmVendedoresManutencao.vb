''' <summary>
''' A form for inserting or editing one seller record. On load, carregar_dataset fills the store and
''' type lookups, either by direct calls when wc_tipoacesso is "D" or through the SOAP web client
''' otherwise. In insert mode (wc_operacao "I") the fields get defaults; otherwise they are copied
''' from the row selected in frmVendedores.GridView1, and the starting values are kept.
''' cmdConfirma_Click validates the input and calls gravar_i or gravar_u. A successful save sets
''' wl_confirma, and an update also writes the new values back into frmVendedores.TbVendedor.
''' </summary>
Public Class frmVendedoresManutencao
    ''' <summary>
    ''' These four starting values are set only in edit mode; cmdConfirma_Click compares them with
    ''' the current fields to skip an unchanged save.
    ''' </summary>
    Dim wn_nomeinicio As String
    Dim wn_lojainicio As String
    Dim wn_comissaoinicio As Single
    Dim wn_tipoinicio As Integer
    ''' <summary>
    ''' Both tables are replaced by carregar_dataset and bound to the store and type lookups through
    ''' their binding sources.
    ''' </summary>
    Dim tbloja As New DataTable
    Dim tbTipo As New DataTable
    Private Sub frmVendedoresManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() = True Then
            If wc_operacao = "I" Then
                txtNome.Text = ""
                ' Row 0 is read only after carregar_dataset returned True, which it does not do
                ' when tb_Vazia flags either table.
                LookUpEdit2.EditValue = tbloja.Rows(0).Item("codigo")
                LookUpEdit1.EditValue = tbTipo.Rows(0).Item("codigo")
                CalcEdit1.Value = 0
            Else
                ' gravar_u looks up the same row again with wn_linhadev, so the grid selection
                ' must still point at it when saving.
                With frmVendedores.TbVendedor.Rows(wn_linhadev(frmVendedores.GridView1))
                    txtNome.Text = .Item("descricao")
                    LookUpEdit2.EditValue = .Item("cod_loja")
                    CalcEdit1.Value = .Item("comissao")
                    LookUpEdit1.EditValue = .Item("cod_tipo")
                    wn_nomeinicio = .Item("descricao")
                    wn_lojainicio = .Item("cod_loja")
                    wn_comissaoinicio = .Item("comissao")
                    wn_tipoinicio = .Item("cod_tipo")
                End With
            End If
        Else
            ' Disposing closes the form when the lookup tables could not be loaded.
            Me.Dispose()
        End If
    End Sub

    Function carregar_dataset() As Boolean
        tbloja.Rows.Clear()
        tbTipo.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the data routines directly; any other access type goes through the client
            ' returned by criar_obj_web(0), which replaces the instance created just above.
            If wc_tipoacesso = "D" Then
                tbloja = dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbTipo = carrega_cadastro_padrao(wn_wregcliente, "vendedor_tipo", "codigo")
            Else
                Dim wb_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb_obj = criar_obj_web(0)
                tbloja = wb_obj.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbTipo = wb_obj.carrega_cadastro_padrao(wn_wregcliente, "vendedor_tipo", "codigo")
            End If
            fechar_aguardando()
            ' Or evaluates both checks, and one empty table is enough to fail.
            If tb_Vazia(tbloja) Or tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbloja
            VendedortipoBindingSource.DataSource = tbTipo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNome.Text = Trim(txtNome.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do vendedor.")
            txtNome.Focus()
            Exit Sub
        End If

        If Len(txtNome.Text) < 3 Then
            mensagem("Atenção!", "Nome do vendedor deve ter pelo menos 3 caracteres.")
            txtNome.Focus()
            Exit Sub
        End If

        ' Commission must be above zero unless the type code is 3. For example, type 3 with 0 is
        ' accepted, while type 1 with 0 is rejected.
        If (CalcEdit1.Value <= 0) And (LookUpEdit1.EditValue <> 3) Then
            mensagem("Atenção!", "% de Comissão inválido.")
            CalcEdit1.Focus()
            Exit Sub
        End If
        If wc_operacao = "I" Then
            If gravar_i() Then
                Me.Dispose()
            End If
        Else
            ' If all four fields match their starting values, the form closes without calling the
            ' server. Changing only the commission from 5 to 6 goes to gravar_u.
            If (wn_nomeinicio = txtNome.Text) And (wn_lojainicio = LookUpEdit2.EditValue) And (wn_comissaoinicio = CalcEdit1.Value) And (wn_tipoinicio = LookUpEdit1.EditValue) Then
                Me.Dispose()
            Else
                If gravar_u() Then
                    Me.Dispose()
                End If
            End If
        End If
    End Sub

    Function gravar_i() As Boolean
        ' Builds a one-column "lojas" table holding the code of every row loaded into tbloja, and
        ' passes it with the save. AcceptChanges leaves its rows unmodified.
        Dim tblloja As New DataTable("lojas")
        tblloja.Columns.Add("codigo", GetType(Integer))
        Dim wn_a As Integer
        For wn_a = 0 To tbloja.Rows.Count - 1
            tblloja.Rows.Add()
            tblloja.Rows(wn_a).Item("codigo") = tbloja.Rows(wn_a).Item("codigo")
        Next
        tblloja.AcceptChanges()
        Dim wl_vf As Boolean = True
        Dim tbRet As New DataTable
        ' Exceptions from either path only clear wl_vf, so every failure reaches the same "cannot
        ' connect" message.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRet = frmVendedoresManutencao_GravaI(wn_wregcliente, Trim(txtNome.Text), LookUpEdit2.EditValue, CalcEdit1.Value, tblloja, LookUpEdit1.EditValue)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wb_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb_obj = criar_obj_web(0)
                tbRet = wb_obj.frmVendedoresManutencao_GravaI(wn_wregcliente, Trim(txtNome.Text), LookUpEdit2.EditValue, CalcEdit1.Value, tblloja, LookUpEdit1.EditValue)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The reply's first row carries a vf flag and, on failure, the server's mensagem text.
        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Return False
        End If
        ' wl_confirma is set only after the server accepted the save.
        wl_confirma = True
        Return True
    End Function

    Function gravar_u() As Boolean
        ' Declining returns False before anything is sent, so the form stays open.
        If confirma("Alterar Vendedor", "Confirma alterações do vendedor ?") = False Then
            Return False
        End If
        Dim tblloja As New DataTable("lojas")
        tblloja.Columns.Add("codigo", GetType(Integer))
        Dim wn_a As Integer
        For wn_a = 0 To tbloja.Rows.Count - 1
            tblloja.Rows.Add()
            tblloja.Rows(wn_a).Item("codigo") = tbloja.Rows(wn_a).Item("codigo")
        Next
        tblloja.AcceptChanges()
        ' The seller's code comes from the grid row the form was loaded from.
        Dim wn_codigovendedor As Integer = frmVendedores.TbVendedor.Rows(wn_linhadev(frmVendedores.GridView1)).Item("codigo")
        Dim wl_vf As Boolean = True
        Dim tbRet As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRet = frmVendedoresManutencao_GravaU(wn_wregcliente, wn_codigovendedor, Trim(txtNome.Text), LookUpEdit2.EditValue, CalcEdit1.Value, tblloja, LookUpEdit1.EditValue)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wb_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wb_obj = criar_obj_web(0)
                tbRet = wb_obj.frmVendedoresManutencao_GravaU(wn_wregcliente, wn_codigovendedor, Trim(txtNome.Text), LookUpEdit2.EditValue, CalcEdit1.Value, tblloja, LookUpEdit1.EditValue)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Return False
        End If
        wl_confirma = True
        ' The grid's row is updated in place instead of being reloaded. AcceptChanges then clears
        ' its modified state.
        With frmVendedores.TbVendedor.Rows(wn_linhadev(frmVendedores.GridView1))
            .Item("descricao") = txtNome.Text
            .Item("cod_loja") = LookUpEdit2.EditValue
            .Item("comissao") = CalcEdit1.Value
            .Item("cod_tipo") = LookUpEdit1.EditValue
        End With
        frmVendedores.TbVendedor.AcceptChanges()
        Return True
    End Function
End Class
