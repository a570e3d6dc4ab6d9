''' <summary>
''' Itens da sacola em foco em frmSacolaCliente: o que saiu e o que retornou de cada produto.
''' </summary>
Public Class frmSacolaItens

    ''' <summary>
    ''' Replaced by the query result on each load.
    ''' </summary>
    Public tbItens As New DataTable

    Private Sub frmSacolaItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On failure the form disposes itself during Load, after the error message has been shown.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        ' The bag is taken from the row focused in frmSacolaCliente's grid, so that form must be
        ' open with a valid row focused.
        Dim wn_codsacola As Integer = frmSacolaCliente.tbSacolas.Rows(wn_linhadev(frmSacolaCliente.GridView1)).Item("codigo")
        ' Rows are ordered by model, then color, then tamanho.ordem, not by the size description.
        Dim wc_query As String = "select produto.codbarras,marca.descricao as descricao_marca,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,sacola_item.qtdsaida,sacola_item.qtdretorno,sacola_item.precovenda from sacola_item inner join produto on sacola_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where sacola_item.cod_sacola=@pvalor order by modelo.descricao,modelo_cor.cor_aux,tamanho.ordem"

        Me.Text = "Itens Enviados na Sacola " & wn_codsacola & " - " & frmSacolaCliente.tbSacolas.Rows(wn_linhadev(frmSacolaCliente.GridView1)).Item("nome").ToString

        Try
            exibir_aguardando()
            tbItens = consulta_query_int(wc_query, wn_codsacola)
            fechar_aguardando()
            ' An empty result counts as a load failure, so a bag with no items closes the form
            ' with the server error.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbItens
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
