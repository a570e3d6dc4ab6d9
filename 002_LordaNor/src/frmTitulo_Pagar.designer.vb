Partial Class frmTitulo_Pagar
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

    Public tbTitulo As DataTable = New DataTable
    Public tbLocal As DataTable = New DataTable
    Public tbContaCorrente As DataTable = New DataTable
    Public tbParametros As DataTable = New DataTable
    Private tbStatusSimNao As DataTable = New DataTable
End Class
