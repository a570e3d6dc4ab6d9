''' <summary>
''' Altera vencimento, valor e documento do título em foco em frmTitulo_Pagar; a linha da lista
''' só muda depois que o servidor aceitou.
''' </summary>
Public Class frmTitulo_Editar

    ''' <summary>
    ''' Code of the bill being edited. It is read at load and used both as the update key and to
    ''' find the rows to refresh in tbTitulo.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmTitulo_Editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the focused row of frmTitulo_Pagar's grid, so that form must be open with a valid
        ' row focused when this dialog is shown.
        With frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
            wn_codigo = .Item("codigo")
            LabelControl1.Text = .Item("fornecedor_descricao").ToString & " - Nota " & .Item("nota").ToString & " - Parcela " & .Item("nparcela").ToString
            dtVencimento.DateTime = .Item("dtvencimento")
            txtValor.Value = .Item("vloriginal")
            txtDocumento.Text = .Item("documento").ToString
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not confirma("Editar Título", "Confirma alteração do título ?") Then Exit Sub

        Dim tabela As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabela, campos)

        tabelas_IUD_inserirtabela(tabela, "update", "cp_titulo", "codigo", wn_codigo)

        ' The due date is sent without its time part, and the same stripped date is later written
        ' back to the grid row.
        tabelas_IUD_inserircampo(campos, "cp_titulo", "dtvencimento", "Date", 0, data_sem_hora(dtVencimento.DateTime), "", 0, False)
        tabelas_IUD_inserircampo(campos, "cp_titulo", "vloriginal", "Decimal", 0, Today, "", txtValor.Value, False)
        tabelas_IUD_inserircampo(campos, "cp_titulo", "documento", "String", 0, Today, txtDocumento.Text, 0, False)

        ' Any exception from the local or web call only clears this flag, so its own message is
        ' replaced by the generic connection warning.
        Dim WS_vf As Boolean = True
        Dim ds As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ds = atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch ex As System.Exception
                WS_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objws = criar_obj_web(0)

                ds = objws.atualizar_tabelas_padrao(wn_wregcliente, tabela, campos, "", "", 0)
            Catch ex As System.Exception
                WS_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not WS_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' On a rejection the server's text is shown and the local row keeps its old values.
        If ds.Rows(0).Item("vf") = False Then
            erro_comum(ds.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Rows are matched by codigo rather than by grid position, so the bill that was sent to
        ' the server is the one refreshed.
        For Each dr As DataRow In frmTitulo_Pagar.tbTitulo.Select("codigo=" & wn_codigo)
            dr.Item("dtvencimento") = data_sem_hora(dtVencimento.DateTime)
            dr.Item("vloriginal") = txtValor.Value
            dr.Item("documento") = txtDocumento.Text
        Next
        ' AcceptChanges marks the new values as the table's original ones, so they are not left as
        ' pending edits.
        frmTitulo_Pagar.tbTitulo.AcceptChanges()

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
