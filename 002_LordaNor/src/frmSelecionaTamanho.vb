Public Class frmSelecionaTamanho

    Dim tbTamanho As New DataTable

    Private Sub frmSelecionaTamanho_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            tbTamanho = consulta_query_int("select distinct tamanho.codigo,tamanho.descricao,tamanho.ordem from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo_cor.cod_modelo=@pvalor order by tamanho.ordem", stModelo.cod_modelo)
            fechar_aguardando()
            If tbTamanho.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.Text = "Tamanhos - " & stModelo.descr_modelo
            GridControl1.DataSource = tbTamanho
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        With tbTamanho.Rows(wn_linhadev(GridView1))
            stTamanho.codigo = .Item("codigo")
            stTamanho.descricao = .Item("descricao")
        End With
        ' This is the row count of the whole size list for the model.
        stTamanho.qtdetamanhos = tbTamanho.Rows.Count
        stTamanho.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
