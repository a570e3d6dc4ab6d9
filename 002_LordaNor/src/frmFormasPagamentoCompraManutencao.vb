''' <summary>
''' Edits one purchase payment method: its description, its number of installments and the days
''' until each installment falls due. On load the code comes from the selected row of
''' frmFormasPagamentoCompra's grid, or is 0 when wc_operacao is "I". The form then fetches that
''' method's day rows through the local or the remote web service, chosen by wc_tipoacesso, and
''' binds them to the grid. Changing the spin editor keeps one day row per installment. Confirm
''' validates the input, sends the description, count and days to the save call, updates the list
''' row for edits, sets wl_confirma and closes.
''' </summary>
Public Class frmFormasPagamentoCompraManutencao
    ''' <summary>
    ''' Day rows bound through FormapagtodiasBindingSource; the whole table is replaced by each
    ''' service load.
    ''' </summary>
    Dim tbDias As New DataTable
    ''' <summary>
    ''' Zero for an insert; passed unchanged to both the load and the save calls.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmFormasPagamentoCompraManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load
        If wc_operacao = "I" Then
            wn_codigo = 0
        Else
            wn_codigo = frmFormasPagamentoCompra.tbFormasPagamentoCompra.Rows(wn_linhadev(frmFormasPagamentoCompra.GridView1))("codigo")
        End If
        ' A failed load closes the form before any field is filled.
        If carrega_datatset() = False Then
            Dispose()
            Exit Sub
        End If
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            SpinEdit1.Value = 0
        Else
            With frmFormasPagamentoCompra.tbFormasPagamentoCompra.Rows(wn_linhadev(frmFormasPagamentoCompra.GridView1))
                txtDescricao.Text = .Item("descricao")
                SpinEdit1.Value = .Item("qtdevezes")
            End With
        End If
    End Sub

    Function carrega_datatset() As Boolean
        Try
            tbDias.Rows.Clear()
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDias = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "formapagto_dias", "codigo", "cod_formapagto", wn_codigo)
            Else
                Dim wsAgendaRv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsAgendaRv = criar_obj_web(0)
                tbDias = wsAgendaRv.carrega_cadastro_padrao_int(wn_wregcliente, "formapagto_dias", "codigo", "cod_formapagto", wn_codigo)
            End If
            fechar_aguardando()
            ' A result that tb_Vazia reports as empty counts as a load failure, so the caller
            ' closes the form.
            If tb_Vazia(tbDias) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datatset = False
                Exit Function
            Else
                FormapagtodiasBindingSource.DataSource = tbDias
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da forma de pagamento.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' Zero installments is refused; the day table would be empty.
        If SpinEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe a quantidade de vezes.")
            SpinEdit1.Focus()
            Exit Sub
        End If
        Dim wl_zero As Boolean = False
        ' A missing day value in any row stops the save, while zero-day rows only raise a flag for
        ' the extra prompt below.
        For i = 0 To tbDias.Rows.Count - 1
            With tbDias.Rows(i)
                If IsDBNull(.Item("qtde")) Then
                    mensagem("Atenção!", "Informe o valor em dias para cada uma das parcelas. Exemplo: Forma de Pagemento 30/60, informe 30 na primeira linha e 60 na segunda linha.")
                    Exit Sub
                End If
                If .Item("qtde") = 0 Then
                    wl_zero = True
                End If
            End With
        Next
        ' With a zero-day row, this prompt replaces the insert or change prompt rather than adding
        ' to it.
        If wl_zero = True Then
            If Not confirma("Prazo com Zero", "Existe prazo de pagamento com 0 (zero) dia para pagamento. Confirma prazo ?") Then
                Exit Sub
            End If
        Else
            If wc_operacao = "I" Then
                If Not confirma("Salvar", "Confirma inclusão de nova forma de pagamento ?") Then
                    Exit Sub
                End If
            Else
                If Not confirma("Salvar", "Confirma alteração da forma de pagamento ?") Then
                    Exit Sub
                End If
            End If
        End If

        ' Single-column "dias" copy in grid order. For example, a 30/60 method becomes two rows
        ' holding 30 and 60.
        Dim tbwDias As New DataTable("dias")
        tbwDias.Columns.Add("qtde", GetType(Integer))
        For i = 0 To tbDias.Rows.Count - 1
            With tbDias.Rows(i)
                tbwDias.Rows.Add()
                tbwDias.Rows(i)("qtde") = .Item("qtde")
            End With
        Next
        tbwDias.AcceptChanges()
        ' Exceptions in either path only clear this flag, so one message covers any connection
        ' failure.
        Dim wl_conectaServidor As Boolean = True
        Dim tbRet As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRet = WebServiceLocal.frmFormasPagamentoCompraManutencao_IU(wn_wregcliente, wn_codigo, txtDescricao.Text, SpinEdit1.Value, tbwDias)
            Catch ex As Exception
                wl_conectaServidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsAgendaRv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsAgendaRv = criar_obj_web(0)
                tbRet = wsAgendaRv.frmFormasPagamentoCompraManutencao_IU(wn_wregcliente, wn_codigo, txtDescricao.Text, SpinEdit1.Value, tbwDias)
            Catch ex As Exception
                wl_conectaServidor = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_conectaServidor = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The save result's first row carries vf (success) and mensagem (the error text
            ' shown).
            If tbRet.Rows(0)("vf") = False Then
                erro_comum(tbRet.Rows(0)("mensagem"))
                Exit Sub
            End If
        End If

        ' Only an edit patches the list row in place; an insert leaves the list form's table
        ' untouched here.
        If wc_operacao = "A" Then
            With frmFormasPagamentoCompra.tbFormasPagamentoCompra.Rows(wn_linhadev(frmFormasPagamentoCompra.GridView1))
                .Item("descricao") = txtDescricao.Text
                .Item("qtdevezes") = SpinEdit1.Value
                .AcceptChanges()
            End With
        End If

        ' Set only after a successful save, just before the form closes.
        wl_confirma = True
        Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the row count equal to the spin value. From 4 rows to 2, indexes 3 then 2 are deleted;
    ''' from 2 to 4, two rows with qtde 0 are appended.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        ' Skips changes made before the load has brought in the "qtde" column.
        If Not tbDias.Columns.Contains("qtde") Then
            Exit Sub
        End If
        If SpinEdit1.EditValue = 0 Then
            tbDias.Rows.Clear()
            Exit Sub
        End If
        If tbDias.Rows.Count = SpinEdit1.EditValue Then
            Exit Sub
        End If
        Dim i As Integer
        If tbDias.Rows.Count > SpinEdit1.EditValue Then
            For i = tbDias.Rows.Count - 1 To SpinEdit1.EditValue Step -1
                tbDias.Rows(i).Delete()
            Next
        Else
            For i = tbDias.Rows.Count + 1 To SpinEdit1.EditValue
                tbDias.Rows.Add()
                tbDias.Rows(tbDias.Rows.Count - 1)("qtde") = 0
            Next
        End If
        ' Commits the deletions so Rows.Count drops, and the next comparison sees the true count.
        tbDias.AcceptChanges()

    End Sub
End Class
