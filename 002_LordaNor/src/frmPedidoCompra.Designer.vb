Partial Class frmPedidoCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public dsPedCompra As New DataSet
    Dim tbGradeAux As New DataTable
    Dim tbTipoPedido As New DataTable
    Dim tbmodelo As New DataTable
    Dim wc_novonumeropedido As String = ""
    Dim wl_alterou_bonificacao As Boolean = False

End Class
