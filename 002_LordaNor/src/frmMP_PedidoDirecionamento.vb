''' <summary>
''' Dialog that chooses where an order is directed: option 1 uses the "don't choose" store, option 2
''' the virtual store from the parameters table, and option 3 a store picked in the combo. On load
''' it copies the store table from another form, removes those two special stores and binds what
''' remains. Confirming writes the choice into shared stMarketPlace fields and disposes the form,
''' while cancelling disposes without touching them.
''' </summary>
Public Class frmMP_PedidoDirecionamento

    Dim tbloja As New DataTable

    Private Sub frmMP_PedidoDirecionamento_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Copy lets rows be deleted here without changing the source form's table.
        tbloja = frmMP_PedidoLojaAtendimento.tbLoja.Copy

        '******** removendo loja do EV e loja de não escolher *********
        Dim lojavirtual As Integer = frmMP_Pedidos.dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")
        For i As Integer = tbloja.Rows.Count - 1 To 0 Step -1
            If tbloja.Rows(i).Item("codigo") = lojavirtual Or
               tbloja.Rows(i).Item("codigo") = stMarketPlace.lojanaoescolher Then
                tbloja.Rows(i).Delete()
            End If
        Next
        ' Deleted rows stay counted until AcceptChanges removes them, so the count checks below
        ' see only selectable stores.
        tbloja.AcceptChanges()

        fraLoja.Visible = False
        If tbloja.Rows.Count <> 0 Then
            LojaBindingSource.DataSource = tbloja
            cmbLoja.EditValue = tbloja.Rows(0).Item("codigo")
        End If

        optProcedimento.EditValue = 1


    End Sub

    Private Sub optProcedimento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optProcedimento.SelectedIndexChanged
        ' A non-zero count converts to True, so with no stores the store frame stays hidden
        ' whatever option is chosen.
        If tbloja.Rows.Count Then
            If optProcedimento.EditValue = 3 Then
                fraLoja.Visible = True
            Else
                fraLoja.Visible = False
            End If
        End If


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Options 1 and 2 need no store list, so only option 3 is refused when it is empty.
        If tbloja.Rows.Count = 0 Then
            If optProcedimento.EditValue = 3 Then
                Call mensagem("Atenção!", "Não existem lojas disponíveis para a transferência.")
                Exit Sub
            End If
        End If


        stMarketPlace.confirmadirecionamento = True



        Select Case optProcedimento.EditValue
            Case 1
                stMarketPlace.lojadirecionamento = stMarketPlace.lojanaoescolher
            Case 2
                stMarketPlace.lojadirecionamento = frmMP_Pedidos.dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")
            Case 3
                stMarketPlace.lojadirecionamento = cmbLoja.EditValue
                ' The display name is set only for option 3; otherwise any earlier value is left
                ' as it was.
                stMarketPlace.fantasiadirecionamento = cmbLoja.Text
        End Select

        stMarketPlace.optdirecionamento = optProcedimento.EditValue

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
