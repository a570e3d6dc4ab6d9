''' <summary>
''' Lets the user pick one cashback message text of type stCashBack.codtipocashcupom and hands it
''' back through stCashBack. Load fetches the rows, drops the unwanted ones and binds the rest, and
''' disposes the form if loading fails. Confirm copies the chosen row's codigo, descricao and texto
''' and sets confirmatexto; cancel writes nothing.
''' </summary>
Public Class frmCB_SelecionarTexto

    Dim tbTexto As New DataTable

    Private Sub frmCB_SelecionarTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTexto = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "cb_tipomensagem", "codigo,descricao,texto,msginicial,ativo", "descricao", "", "cod_tipo", stCashBack.codtipocashcupom)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTexto = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "cb_tipomensagem", "codigo,descricao,texto,msginicial,ativo", "descricao", "", "cod_tipo", stCashBack.codtipocashcupom)
            End If
            fechar_aguardando()
            ' A result with no columns counts as a failed load; one with columns but no rows loads
            ' and shows an empty list.
            If tbTexto.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Só mensagens ativas; quando pedido, só as de mensagem inicial.
            For i As Integer = tbTexto.Rows.Count - 1 To 0 Step -1
                ' The loop runs backwards because Delete removes an Added row at once, which would
                ' shift the indexes still to be visited.
                With tbTexto.Rows(i)
                    ' Not applies only to the ativo test. For example, ativo True,
                    ' apenasmsginicial True and msginicial False deletes the row.
                    If Not (.Item("ativo") = True) Or (stCashBack.apenasmsginicial And Not (.Item("msginicial") = True)) Then .Delete()
                End With
            Next
            tbTexto.AcceptChanges()
            GridControl1.DataSource = tbTexto
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        With tbTexto.Rows(wn_linhadev(GridView1))
            stCashBack.codtexto = .Item("codigo")
            stCashBack.descricaotexto = .Item("descricao")
            stCashBack.texto = .Item("texto")
        End With
        stCashBack.confirmatexto = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
