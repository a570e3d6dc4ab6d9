''' <summary>
''' Lists every product of the model in stModelo and lets the user pick one and a quantity. It then
''' appends the pick as a new row to the defect list of the form named in
''' stDefeito.formulario_chamada. Load fills the grid through carrega_dataset and closes the form
''' when that fails. Confirm copies the columns both tables share, adds cod_modelo and qtde when the
''' target has them, and sets stDefeito.confirma.
''' </summary>
Public Class frmDefeito

    ''' <summary>
    ''' Holds the query result. It is the grid's data source and also the row that confirm copies
    ''' from.
    ''' </summary>
    Dim tbProduto As New DataTable

    Private Sub frmDefeito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Produto com Defeito - " & stModelo.descr_modelo
        spinQtde.Value = 1
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' Returns one row per product of the model, with colour, size, prices and brand,
            ' sorted by colour and then by size order. @pvalor receives stModelo.cod_modelo.
            tbProduto = consulta_query_int("select produto.codigo as cod_produto,produto.codbarras,modelo_cor.cod_cor,modelo_cor.cor_aux,modelo_cor.precocusto,modelo_cor.precovenda,tamanho.descricao as descricao_tamanho,modelo.descricao as descricao_modelo,marca.descricao as descricao_marca from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo.codigo=@pvalor order by modelo_cor.cor_aux,tamanho.ordem", stModelo.cod_modelo)
            fechar_aguardando()
            ' An empty result counts as a failure, so a model with no products closes the form.
            If tb_Vazia(tbProduto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbProduto
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        If spinQtde.Value < 1 Then
            mensagem("Atenção!", "Quantidade inválida.")
            spinQtde.Focus()
            Exit Sub
        End If
        Dim tbDestino As DataTable
        ' Any caller name other than frmDefeitoFornecedorIncluir sends the row to
        ' frmDefeitoIncluir's list.
        If stDefeito.formulario_chamada = "frmDefeitoFornecedorIncluir" Then
            tbDestino = frmDefeitoFornecedorIncluir.tbdefeito_agrupado_incluir
        Else
            tbDestino = frmDefeitoIncluir.tbdefeito_incluir
        End If
        ' Copia para a lista de quem chamou as colunas que ela tiver.
        Dim drNovo As DataRow = tbDestino.NewRow
        ' The source row is the one at the index wn_linhadev gives for GridView1.
        With tbProduto.Rows(wn_linhadev(GridView1))
            For Each dc As DataColumn In tbProduto.Columns
                If tbDestino.Columns.Contains(dc.ColumnName) Then drNovo.Item(dc.ColumnName) = .Item(dc.ColumnName)
            Next
        End With
        ' The query does not return cod_modelo or qtde, so both are set here from stModelo and the
        ' spin editor.
        If tbDestino.Columns.Contains("cod_modelo") Then drNovo.Item("cod_modelo") = stModelo.cod_modelo
        If tbDestino.Columns.Contains("qtde") Then drNovo.Item("qtde") = spinQtde.Value
        tbDestino.Rows.Add(drNovo)
        stDefeito.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
