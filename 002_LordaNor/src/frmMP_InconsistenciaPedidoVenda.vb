''' <summary>
''' Binds two grids on load to the "pai" and "filho" tables of the inconsistency data set held by
''' frmMP_Pedidos.
''' </summary>
Public Class frmMP_InconsistenciaPedidoVenda
    Private Sub frmMP_InconsistenciaPedidoVenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridControl1.DataSource = frmMP_Pedidos.dsInconsistencia.Tables("pai")
        GridControl2.DataSource = frmMP_Pedidos.dsInconsistencia.Tables("filho")
    End Sub

End Class
