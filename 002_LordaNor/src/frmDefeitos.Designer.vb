Partial Class frmDefeitos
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

    Private tbloja As DataTable = New DataTable
    Private tbDefeito_status As DataTable = New DataTable
    Private tbUsuario As DataTable = New DataTable
    Private tbdefeito_origem As DataTable = New DataTable
    Public tbStatusAnalise As DataTable = New DataTable
    Public tbStatusPagamento As DataTable = New DataTable
    Public tbStatusContato As DataTable = New DataTable
    Public tbDefeito As DataTable = New DataTable
End Class
