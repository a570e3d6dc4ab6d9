''' <summary>
''' Loads the client's active stores into a grid, locally when wc_tipoacesso is "D" and otherwise
''' through the web service. On confirm it writes the chosen store's code to stConcilia and sets
''' confirmaloja to True, for the caller to read after the form is disposed. Cancel leaves
''' stConcilia untouched.
''' </summary>
Public Class frmCO_LojasSelecionar

    Dim tbLoja As New DataTable

    Private Sub frmCO_LojasSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails or returns no rows, the form disposes itself during Load, so no store
        ' can be chosen.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty table is treated as a load failure, not as an empty list.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbLoja
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it never stays open after an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        ' The code is read from tbLoja at the row index that wn_linhadev returns for the grid.
        stConcilia.codigoloja = tbLoja.Rows(wn_linhadev(GridView1)).Item("codigo")
        stConcilia.confirmaloja = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
