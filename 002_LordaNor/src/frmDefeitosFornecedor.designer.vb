Partial Class frmDefeitosFornecedor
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

    Private tbDefeito_status As DataTable = New DataTable
    Private tbUsuario As DataTable = New DataTable
    Private tbFornecedor As DataTable = New DataTable
    Private tbFornecedorEndereco As DataTable = New DataTable
    Public tbLoja As DataTable = New DataTable
    Public tbCNPJ As DataTable = New DataTable
    Public tbDefeito_agrupado As DataTable = New DataTable
End Class
