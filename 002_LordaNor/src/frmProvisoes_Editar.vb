''' <summary>
''' Edits one provision installment chosen in the payment provisions grid of frmProvisoes_Pagar.
''' Load copies the group, subgroup, installment number, due date and original amount from that grid
''' row into the controls. On confirmation, the new values are packed into update tables keyed by
''' the row's codigo and sent to a web service. Only when the server reports success are the same
''' three values written back into tbTitulo and the form closed.
''' </summary>
Public Class frmProvisoes_Editar
    Private Sub frmProvisoes_Editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load and save both look up the row through wn_linhadev on the same grid, so the saved
        ' row matches the one loaded.
        Dim w_rw As DataRow = frmProvisoes_Pagar.tbTitulo.Rows(wn_linhadev(frmProvisoes_Pagar.GridView1))
        lblGrupo.Text = w_rw("grupo_descricao")
        lblSubgrupo.Text = w_rw("subgrupo_descricao")
        SpinEdit2.Value = w_rw("nparcela")
        DateEdit1.EditValue = w_rw("dtvencimento")
        CalcEdit3.Value = w_rw("vloriginal")
        w_rw = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        'gravar alteracoes edicao titulo
        If Not confirma("Salvar", "Pode salvar provisão ?") Then
            ' Declining the save prompt closes the form and discards the edits.
            Me.Dispose()
            Exit Sub
        End If
        Dim w_codigo_tbbase As Integer = frmProvisoes_Pagar.tbTitulo.Rows(wn_linhadev(frmProvisoes_Pagar.GridView1))("codigo")
        Dim w_atualizar_tabela As DataTable = New DataTable("tabelas")
        Dim w_atualizar_campo As DataTable = New DataTable("campos")
        tabelas_IUD_criar(w_atualizar_tabela, w_atualizar_campo)
        tabelas_IUD_inserirtabela(w_atualizar_tabela, "update", "cp_provisaodet", "codigo", w_codigo_tbbase)
        'gravar nparcela, dtvencimento, vloriginal
        tabelas_IUD_inserircampo(w_atualizar_campo, "cp_provisaodet", "nparcela", "Int", SpinEdit2.Value, Today, "", 0, False)
        tabelas_IUD_inserircampo(w_atualizar_campo, "cp_provisaodet", "dtvencimento", "Date", 0, DateEdit1.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(w_atualizar_campo, "cp_provisaodet", "vloriginal", "Decimal", 0, Today, "", CalcEdit3.Value, False)
        ' Any exception from either web call leaves this False and is shown as a connection
        ' failure.
        Dim w_atualizou As Boolean = True
        Dim w_tabelas As DataTable = New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                w_tabelas = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, w_atualizar_tabela, w_atualizar_campo, "", "", 0)
            Catch ex As Exception
                w_atualizou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim w_ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The new client instance is replaced by the one from criar_obj_web(0).
                w_ws = criar_obj_web(0)
                w_tabelas = w_ws.atualizar_tabelas_padrao(wn_wregcliente, w_atualizar_tabela, w_atualizar_campo, "", "", 0)
            Catch ex As Exception
                w_atualizou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not w_atualizou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server's first row carries a vf success flag and the error text in mensagem.
            If w_tabelas.Rows(0)("vf") = False Then
                erro_comum(w_tabelas.Rows(0)("mensagem"))
            Else
                Dim w_rw As DataRow = frmProvisoes_Pagar.tbTitulo.Rows(wn_linhadev(frmProvisoes_Pagar.GridView1))
                w_rw("nparcela") = SpinEdit2.Value
                w_rw("dtvencimento") = DateEdit1.EditValue
                w_rw("vloriginal") = CalcEdit3.Value
                ' AcceptChanges runs only after a successful save, so the grid row ends up
                ' unmodified; on error the form stays open.
                frmProvisoes_Pagar.tbTitulo.AcceptChanges()
                w_rw = Nothing
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
