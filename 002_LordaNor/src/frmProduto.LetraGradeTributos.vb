' Builds the product form's size-grid lists from data held by the purchase-order form, and copies
' the approximate-tax value of the selected category into the model row.
' carregar_letra_grade_pedido fills the letras table with each grid letter, A to J, whose column
' total on the purchase-order grid is nonzero, then selects the first letter and shows the grid
' frame. SimpleButton8_Click takes the letter chosen in cmbLetra and copies into gradeaux the
' sizes that have a nonzero quantity under that letter.
Imports System.ServiceProcess
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports DevExpress.Data
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports RestSharp
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports System.Linq
Imports DevExpress.XtraEditors.Controls
Imports System.Web.Script.Serialization
Imports MimeTypeMap

Partial Public Class frmProduto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton8.Click
        ' An empty choice stops here with a message and focus on the combo, instead of reading a
        ' column named just "campo".
        If cmbLetra.EditValue Is Nothing OrElse cmbLetra.EditValue.ToString = "" Then
            mensagem("Atenção!", "Selecione a grade.")
            cmbLetra.Focus()
            Exit Sub
        End If
        Dim letra As String
        letra = cmbLetra.EditValue
        ' Clearing first means each click replaces the previous size list rather than appending to
        ' it.
        Me.DsProduto.gradeaux.Rows.Clear()
        For i = 0 To frmPedidoCompra.DsCompra.grade_letra.Rows.Count - 1 Step 1
            With frmPedidoCompra.DsCompra.grade_letra.Rows(i)
                ' The column name comes from the letter, so letter "C" reads campoC; null and zero
                ' cells are skipped, leaving only sizes that carry a quantity.
                If IsDBNull(.Item("campo" & letra)) = False Then
                    If .Item("campo" & letra) <> 0 Then
                        Me.DsProduto.gradeaux.Rows.Add()
                        ' The new row is always the last one, so Count - 1 addresses it; descricao
                        ' takes the size label and ordem keeps the source ordering.
                        Me.DsProduto.gradeaux.Rows(Me.DsProduto.gradeaux.Rows.Count - 1).Item("cod_tamanho") = .Item("cod_tamanho")
                        Me.DsProduto.gradeaux.Rows(Me.DsProduto.gradeaux.Rows.Count - 1).Item("descricao") = .Item("tamanho")
                        Me.DsProduto.gradeaux.Rows(Me.DsProduto.gradeaux.Rows.Count - 1).Item("ordem") = .Item("ordem")
                    End If
                End If
            End With
        Next
    End Sub

    Public Function carregar_letra_grade_pedido()
        Me.DsCompra.letras.Rows.Clear()
        ' Each letter is added only when its column's summary value is nonzero, in fixed A-to-J
        ' order; if only campoA and campoC have totals, letras holds A then C.
        If frmPedidoCompra.GridView1.Columns("campoA").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "A"
        End If
        If frmPedidoCompra.GridView1.Columns("campoB").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "B"
        End If
        If frmPedidoCompra.GridView1.Columns("campoC").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "C"
        End If
        If frmPedidoCompra.GridView1.Columns("campoD").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "D"
        End If
        If frmPedidoCompra.GridView1.Columns("campoE").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "E"
        End If
        If frmPedidoCompra.GridView1.Columns("campoF").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "F"
        End If
        If frmPedidoCompra.GridView1.Columns("campoG").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "G"
        End If
        If frmPedidoCompra.GridView1.Columns("campoH").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "H"
        End If
        If frmPedidoCompra.GridView1.Columns("campoI").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "I"
        End If
        If frmPedidoCompra.GridView1.Columns("campoJ").SummaryItem.SummaryValue <> 0 Then
            Me.DsCompra.letras.Rows.Add()
            Me.DsCompra.letras.Rows(Me.DsCompra.letras.Rows.Count - 1).Item("letra") = "J"
        End If
        ' With no letters the combo and frame are left as they were.
        If Me.DsCompra.letras.Rows.Count <> 0 Then
            cmbLetra.ItemIndex = 0
            fraGradePedido.Visible = True
        End If
        ' The result is always True.
        Return True
    End Function
    Function verificar_tributos_aproximados() As Boolean
        ' Any exception is swallowed and the function still returns True; the write is the last
        ' step, so a failure leaves the row unchanged.
        Try
            ' The lookup's ItemIndex is used directly as a row position in the categoria table,
            ' and a negative index (nothing selected) skips the copy.
            If LookUpEdit6.ItemIndex >= 0 Then
                ' Only a model with cod_modelo 0 is touched, and only its first row; a nonzero
                ' tributos_aproximados already there is kept.
                If stProduto.cod_modelo = 0 Then
                    With tbModelo.Rows(0)
                        If .Item("tributos_aproximados") = 0 Then
                            .Item("tributos_aproximados") = dsTabelas.Tables("categoria").Rows(LookUpEdit6.ItemIndex).Item("tributos_aproximados")
                        End If
                    End With
                End If
            End If
        Catch exc As Exception
        End Try
        Return True
    End Function

End Class
