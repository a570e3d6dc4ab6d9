''' <summary>
''' Lists the colours registered for the model in stModelo and returns the chosen one through
''' stModeloCor, so stModelo must be filled before the form opens. The load fetches modelo_cor rows
''' filtered by cod_modelo and ordered by cor_aux, then binds them to the grid. A failed load
''' disposes the form. Confirm copies the row's codes and colour text, plus the model description
''' from stModelo, and sets the confirm flag. Cancel leaves stModeloCor untouched.
''' </summary>
Public Class frmSelecionaModeloCor

    Dim tbModeloCor As New DataTable

    Private Sub frmSelecionaModeloCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbModeloCor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "codigo,cod_modelo,cod_cor,cor_aux", "cor_aux", "", "cod_modelo", stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbModeloCor = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "codigo,cod_modelo,cod_cor,cor_aux", "cor_aux", "", "cod_modelo", stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' Only a table with no columns counts as a failure. A table with columns but no rows
            ' still binds and shows an empty grid.
            If tbModeloCor.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.Text = "Cores - " & stModelo.descr_modelo
            GridControl1.DataSource = tbModeloCor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        With tbModeloCor.Rows(wn_linhadev(GridView1))
            stModeloCor.cod_modelo = .Item("cod_modelo")
            stModeloCor.descr_modelo = stModelo.descr_modelo
            stModeloCor.cod_modelocor = .Item("codigo")
            stModeloCor.cod_cor = .Item("cod_cor")
            stModeloCor.descr_cor = .Item("cor_aux")
        End With
        ' qtdecores is the number of colours listed for the model, not a count of selected rows.
        stModeloCor.qtdecores = tbModeloCor.Rows.Count
        stModeloCor.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
